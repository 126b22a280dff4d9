Imports System.Reflection
Imports MenuFact

''' <summary>Products menu: goods set aside for a special customer (In4501c1) moved to the customer's agency and back;
''' product queries (stock, prices) on the same product.</summary>
Public Class ProductosTests
    Implements IDisposable
    ''' <summary>
    ''' Customer, product code, factory code and agency are fixed test values, and every row this
    ''' class writes is keyed on them so Limpiar can find it. Agency 97 starts with no stock for the
    ''' product.
    ''' </summary>
    Const Clt As Integer = 9700006, Cod As Integer = 9706, Fab As String = "TST-9706", Ag2 As Integer = 97

    Public Sub New()
        Facturacion.Entrar()
        ' Limpiar clears leftovers first, so the inserts below do not collide with rows from an
        ' earlier interrupted run.
        Limpiar()
        ' Agencia(Ag2, True) is paired with Agencia(Ag2, False) in Dispose; the agency is turned
        ' on only for the life of this class.
        Facturacion.Agencia(Ag2, True)
        ' Seeds a customer, one product with factory code Fab, 10 units at agency 1 and price 100
        ' on list 1. It also adds transactions 145 and 146, whose I05TRX columns point to each
        ' other as counterparts; separating uses one and returning uses the other.
        BaseDatos.Sql("INSERT INTO CLT01 (C01COD, C01NAM, C01NAML, C01SIT) VALUES (@p0, 'CLIENTE ESPECIAL', 'CLIENTE ESPECIAL', 'A');" &
                      "INSERT INTO INV20PRD (I20CIA, I20TIP, I20COD, I20TDA) VALUES (1, 1, @p1, 0);" &
                      "INSERT INTO INV21FAB (I21CIA, I21TIP, I21COD, I21PRV, I21FAB, I21NAM, I21SOR, I21COP) VALUES (1, 1, @p1, 1, @p2, 'PRODUCTO ESPECIAL', 0, 5);" &
                      "INSERT INTO INV22EXI (I22CIA, I22AGE, I22TIP, I22COD, I22PRV, I22FAB, I22EX1) VALUES (1, 1, 1, @p1, 1, @p2, 10);" &
                      "INSERT INTO INV52LPR (I52CIA, I52NRO, I52TIP, I52COD, I52PRV, I52PVP, I52USDF) VALUES (1, 1, 1, @p1, 1, 100, 2);" &
                      "INSERT INTO INV05TRN (I05TRN, I05NOM, I05LOK, I05NIV, I05PQD, I05TRX, I05ISG, I05IEX, I05IXX) VALUES " &
                      "(145, 'SEPARA CLIENTE ESPECIAL', 'N', 9, 5, 146, '-', 0, 1), (146, 'RECIBE CLIENTE ESPECIAL', 'N', 9, 5, 145, '+', 0, 1)", Clt, Cod, Fab)
        ' The transaction table is reloaded into memory so the order screen's transaction list
        ' includes 145 and 146. Dispose reloads it after they are deleted.
        SaguFact.FacDTMem.CargarInv05()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Limpiar()
        Facturacion.Agencia(Ag2, False)
        SaguFact.FacDTMem.CargarInv05()
    End Sub

    Private Sub Limpiar()
        BaseDatos.Sql("DELETE FROM INV45B WHERE I45BCLT = @p0; DELETE FROM INV45A WHERE I45ACLT = @p0; DELETE FROM INV42MOV WHERE I42COD = @p1;" &
                      "DELETE FROM INV41HED WHERE I41CLT = @p0; DELETE FROM INV32MOV WHERE I32COD = @p1; DELETE FROM INV31HED WHERE I31CLT = @p0;" &
                      "DELETE FROM INV29CAP WHERE I29COD = @p1; DELETE FROM ORC21 WHERE O21COD = @p1; DELETE FROM ORC22 WHERE O22COD = @p1; DELETE FROM ORC11 WHERE O11LIN = 97; DELETE FROM INV28EXM WHERE I28COD = @p1; DELETE FROM INV34MOV WHERE I34COD = @p1; DELETE FROM INV28A WHERE I28ACOD = @p1; DELETE FROM INV28B WHERE B28ATIP IN (87, 88); DELETE FROM INV22EXI WHERE I22COD = @p1; DELETE FROM INV52LPR WHERE I52COD = @p1;" &
                      "DELETE FROM INV21FAB WHERE I21COD = @p1; DELETE FROM INV20PRD WHERE I20COD = @p1; DELETE FROM CLT01 WHERE C01COD = @p0;" &
                      "DELETE FROM INV05TRN WHERE I05TRN IN (145, 146, 147, 148); DELETE FROM INV04I WHERE I04AGE = @p2; DELETE FROM CXP10PRV WHERE E10COD = 97", Clt, Cod, Ag2)
    End Sub

    <Fact>
    Public Sub Producto_Existente_Se_Abre_Con_El_Nombre_De_Su_Proveedor()
        ' Points the product at supplier 97 and creates that supplier, so the product screen has a
        ' name to look up.
        BaseDatos.Sql("UPDATE INV20PRD SET I20PRV = 97 WHERE I20COD = @p0; INSERT INTO CXP10PRV (E10COD, E10NAM) VALUES (97, 'PROVEEDOR PRUEBA')", Cod)
        Dim Vista As String = "", Vistas As New List(Of Form)
        Dialogos.AlAbrir(Of IN2001)(Sub(f)
                                        Vistas.Add(f)
                                        f.TxtI20Tip.Text = "1" : f.TxtI20Cod.Text = Cod.ToString : f.BtnValidar.PerformClick()
                                        f.Close()
                                    End Sub)
        Dialogos.AlAbrir(Of IN2001a)(Sub(f)
                                         Vistas.Add(f)
                                         ' The supplier code and its looked-up name are captured
                                         ' as the screen opened, before any user input.
                                         Vista = f.TxtI20Prv.Text & " " & f.LblE10Nam.Text
                                         f.Close()
                                     End Sub)
        Dim m As New OcMenu1
        Facturacion.Clic(m.BtnProducto)
        m.Close() : m.Dispose()
        Vistas.ForEach(Sub(v) v.Dispose())
        Assert.Equal("97 PROVEEDOR PRUEBA", Vista)
        ' No dialog message at all is expected when an existing product is opened.
        Assert.Empty(Dialogos.Mensajes)
    End Sub
    <Fact>
    Public Sub Modificar_Un_Codigo_De_Fabrica_Alias_Cambia_Solo_El_Codigo_Elegido()
        Dim Vistas As New List(Of Form), Aviso As String = ""
        Dialogos.AlAbrir(Of IN2001)(Sub(f)
                                        Vistas.Add(f)
                                        f.TxtI20Tip.Text = "1" : f.TxtI20Cod.Text = Cod.ToString : f.BtnValidar.PerformClick()
                                        f.Close()
                                    End Sub)
        Dialogos.AlAbrir(Of IN2001a)(Sub(f)
                                         Vistas.Add(f)
                                         Facturacion.Clic(f.BtnCodFab)
                                         f.Close()
                                     End Sub)
        Dialogos.AlAbrir(Of IN2101a)(Sub(f)
                                         Vistas.Add(f)
                                         ' Adds two alias codes, TST-9706-A and TST-9706-B, both
                                         ' for supplier 1.
                                         For Each a In {"A", "B"}
                                             f.TxtI21Prv.Text = "1" : f.TxtI21Fab.Text = Fab & "-" & a : f.TxtI21Tec.Text = "ALIAS " & a
                                             f.BtnAgregar.PerformClick()
                                         Next
                                         ' The grid row of alias A is found by its trimmed factory
                                         ' code, not by position, so the grid's sort order does
                                         ' not matter.
                                         Dim r = f.DG21.Rows.Cast(Of DataGridViewRow).First(Function(x) Trim(x.Cells("I21Fab").Value) = Fab & "-A")
                                         f.DG21.CurrentCell = r.Cells("BtnMod")
                                         ' Setting the current cell and then raising the cell
                                         ' event mimics a click on the row's modify button. This
                                         ' is expected to load alias A into the edit boxes, so the
                                         ' next BtnAgregar modifies it instead of adding a row.
                                         Facturacion.Celda(f.DG21, f.DG21.Columns("BtnMod").Index, r.Index)
                                         f.TxtI21Fab.Text = Fab & "-C" : f.TxtI21Tec.Text = "ALIAS C"
                                         f.BtnAgregar.PerformClick()
                                         Aviso = f.LblMsg.Text
                                         f.Close()
                                     End Sub)
        Dim m As New OcMenu1
        Facturacion.Clic(m.BtnProducto)
        m.Close() : m.Dispose()
        Vistas.ForEach(Sub(v) v.Dispose())
        Assert.StartsWith("El Registro fue MODIFICADO", Aviso)
        ' Rows come back ordered by factory code as TST-9706, TST-9706-B and TST-9706-C. A row
        ' with an empty I21TEC is shown by code only. Alias A must be gone and B unchanged.
        Assert.Equal(Fab & " " & Fab & "-B:ALIAS B " & Fab & "-C:ALIAS C", String.Join(" ", BaseDatos.Leer("SELECT I21FAB, I21TEC FROM INV21FAB WHERE I21COD = @p0 ORDER BY I21FAB", Cod).Rows.Cast(Of DataRow).Select(Function(x) If(CStr(x(1)) = "", CStr(x(0)), x(0) & ":" & x(1)))))
    End Sub

    Private Function Exi() As String
        ' Gives "agency:stock" pairs in agency order, for example "1:6 97:4" after 4 of the 10
        ' units are separated.
        Return String.Join(" ", BaseDatos.Leer("SELECT I22AGE, I22EX1 FROM INV22EXI WHERE I22COD = @p0 ORDER BY I22AGE", Cod).Rows.Cast(Of DataRow).Select(Function(r) r(0) & ":" & r(1)))
    End Function

    Private Sub Orden(f As In4501c1, pBoton As String)
        ' The row is matched on the order id read from INV45A for the test customer. Valor returns
        ' a single value, so this relies on the customer having one order, which Limpiar ensures
        ' at the start of each test.
        Dim r = f.DgInv45a.Rows.Cast(Of DataGridViewRow).First(Function(x) CInt(x.Cells("I45aIde").Value) = CInt(BaseDatos.Valor("SELECT I45AIDE FROM INV45A WHERE I45ACLT = @p0", Clt)))
        f.DgInv45a.CurrentCell = r.Cells(pBoton)
        ' Setting CurrentCell before raising the cell event makes the grid act as if the pBoton
        ' button column of that row had been clicked.
        Facturacion.Celda(f.DgInv45a, f.DgInv45a.Columns(pBoton).Index, r.Index)
    End Sub

    ''' <summary>A new order of 4 units of the product for the special customer, with transaction pTrn, then Separar.</summary>
    Private Sub Separar(f As In4501c1, pTrn As String)
        f.TxtClt.Text = Clt.ToString : f.TxtAg2.Text = Ag2.ToString
        ' The transaction is chosen by its exact list text ("code-name"). If that text is missing,
        ' IndexOf gives -1 and nothing is selected.
        f.ComboTrn.SelectedIndex = f.ComboTrn.Items.IndexOf(pTrn)
        ' BtnNueva creates the order header, which the quantity line then needs. The test on new
        ' orders checks its message "Creada. Agregue los Productos.".
        f.BtnNueva.PerformClick()
        f.TxtTip.Text = "1" : f.TxtFab.Text = Fab : f.TxtCan.Text = "4"
        f.BtnAgregar.PerformClick()
        ' Separating is the final step, through the order's BtnSep cell in the order grid.
        Orden(f, "BtnSep")
    End Sub

    <Fact>
    Public Sub Separar_Para_Cliente_Especial_Pasa_La_Existencia_A_Su_Agencia_Y_Devolver_La_Regresa()
        Dim Separado As String = "", Devuelto As String = "", Vista As Form = Nothing
        Dialogos.AlAbrir(Of In4501c1)(Sub(f)
                                          Try
                                          ' Agency 1 holds 10 units. Separating 4 for the customer
                                          ' should leave 1:6 and put 4 at agency 97.
                                          Separar(f, "145-SEPARA CLIENTE ESPECIAL")
                                          Separado = Exi()
                                          ' Picks the third status filter and refreshes, so the
                                          ' separated order is listed again before its return
                                          ' button is used.
                                          f.ComboSt1.SelectedIndex = 2 : f.BtnRef.PerformClick()
                                          ' Returning should move the 4 units back, giving 1:10
                                          ' 97:0. The agency 97 row stays with zero stock.
                                          Orden(f, "BtnDev")
                                          Devuelto = Exi()
                                          Catch ex As Exception
                                          ' Any failure is stored in Devuelto, so the assert on
                                          ' the return message shows the exception text.
                                          Devuelto = ex.ToString
                                          Finally
                                          ' The form is kept and disposed only after the menu
                                          ' click returns, because the handler runs inside that
                                          ' click.
                                          f.Close() : Vista = f
                                          End Try
                                      End Sub)
        Dim m As New MBtnProductos
        Facturacion.Clic(m.BtnIn4501c)
        m.Close() : m.Dispose() : Vista.Dispose()
        Assert.True(Dialogos.Dijo("Mercancia Separada. Orden:"), String.Join(" | ", Dialogos.Mensajes))
        Assert.Equal("1:6 97:4", Separado)
        Assert.True(Dialogos.Dijo("Mercancia Devuelta. Orden:"), String.Join(" | ", Dialogos.Mensajes) & Devuelto)
        Assert.Equal("1:10 97:0", Devuelto)
    End Sub
    <Fact>
    Public Sub Orden_Nueva_Guarda_Su_Referencia_Como_Se_Escribio()
        Dim Vista As Form = Nothing
        Dialogos.AlAbrir(Of In4501c1)(Sub(f)
                                          Try
                                              ' The reference contains a space and a comma, so the
                                              ' assert checks it is stored exactly as typed, not
                                              ' split or reformatted.
                                              f.TxtClt.Text = Clt.ToString : f.TxtAg2.Text = Ag2.ToString : f.TxtOdc.Text = "OC 12,5"
                                              f.ComboTrn.SelectedIndex = f.ComboTrn.Items.IndexOf("145-SEPARA CLIENTE ESPECIAL")
                                              f.BtnNueva.PerformClick()
                                          Finally
                                              f.Close() : Vista = f
                                          End Try
                                      End Sub)
        Dim m As New MBtnProductos
        Facturacion.Clic(m.BtnIn4501c)
        m.Close() : m.Dispose() : Vista.Dispose()
        Assert.True(Dialogos.Dijo("Creada. Agregue los Productos."), String.Join(" | ", Dialogos.Mensajes))
        ' Trim removes any padding from the stored column before comparing.
        Assert.Equal("OC 12,5", Trim(BaseDatos.Valor("SELECT I45AODC FROM INV45A WHERE I45ACLT = @p0", Clt)))
    End Sub
    <Fact>
    Public Sub Separar_Ofrece_Solo_Transacciones_Con_Contrapartida_Y_Una_Contrapartida_Que_Falta_Detiene_El_Proceso()
        ' Transaction 147 has counterpart 0, meaning none. Transaction 148 points to 149, which
        ' does not exist.
        BaseDatos.Sql("INSERT INTO INV05TRN (I05TRN, I05NOM, I05LOK, I05NIV, I05PQD, I05TRX, I05ISG, I05IEX, I05IXX) VALUES " &
                      "(147, 'SEPARA SIN CONTRAPARTIDA', 'N', 9, 5, 0, '-', 0, 1), (148, 'SEPARA CONTRAPARTIDA FALTANTE', 'N', 9, 5, 149, '-', 0, 1)")
        SaguFact.FacDTMem.CargarInv05()
        Dim Ofrece As String = "", Vista As Form = Nothing
        Dialogos.AlAbrir(Of In4501c1)(Sub(f)
                                          Try
                                              ' Only codes 145 to 148 are kept, so other
                                              ' transactions in the list do not affect the result.
                                              ' Expected "145,146,148": 147 is left out because it
                                              ' has no counterpart, while 148 is offered.
                                              Ofrece = String.Join(",", f.ComboTrn.Items.Cast(Of String).Select(Function(x) x.Split("-"c)(0)).Where(Function(x) x Like "14[5-8]"))
                                              ' Separating with 148 should stop on the missing
                                              ' counterpart 149, with the "Transaccion Errada"
                                              ' message checked below.
                                              Separar(f, "148-SEPARA CONTRAPARTIDA FALTANTE")
                                          Finally
                                              f.Close() : Vista = f
                                          End Try
                                      End Sub)
        Dim m As New MBtnProductos
        Facturacion.Clic(m.BtnIn4501c)
        m.Close() : m.Dispose() : Vista.Dispose()
        Assert.Equal("145,146,148", Ofrece)
        Assert.True(Dialogos.Dijo("Transaccion Errada. No existe: 149"), String.Join(" | ", Dialogos.Mensajes))
        Assert.False(Dialogos.Dijo("Mercancia Separada"), String.Join(" | ", Dialogos.Mensajes))
        ' Counts movement lines for the product that have no matching header. Zero means the
        ' stopped process left no orphan lines behind.
        Assert.Equal(0, CInt(BaseDatos.Valor("SELECT COUNT(*) FROM INV42MOV LEFT JOIN INV41HED ON I41IDER = I42IDER WHERE I42COD = @p0 AND I41IDER IS NULL", Cod)))
    End Sub
    <Fact>
    Public Sub Existencia_Nacional_Suma_Todas_Las_Agencias_Con_Su_Precio()
        ' Adds agency 97 with 5 units in I22EX1 and 1 in I22EX2 next to the 10 at agency 1. The
        ' expected national total is 16 = 10 + 5 + 1, in a single row for the one factory code.
        BaseDatos.Sql("INSERT INTO INV22EXI (I22CIA, I22AGE, I22TIP, I22COD, I22PRV, I22FAB, I22EX1, I22EX2) VALUES (1, @p1, 1, @p0, 1, 'TST-9706', 5, 1);" &
                      "UPDATE INV52LPR SET I52USD = 2 WHERE I52COD = @p0", Cod, Ag2)
        Dim Fila As String = ""
        Dialogos.AlAbrir(Of IN2208a)(Sub(f)
                                         f.TxtI21Fab.Text = Fab : f.BtnBuscar.PerformClick()
                                         Dim r = f.DG21.Rows(0)
                                         ' Row count, factory code, stock and price are joined
                                         ' into one string so a single assert checks them all.
                                         Fila = f.DG21.RowCount & " " & Trim(r.Cells("I21Fab").Value) & " " & CDec(r.Cells("I22Exi").Value).ToString("0") & " " & CDec(r.Cells("I52Pvp").Value).ToString("0")
                                         Facturacion.Cerrar(f)
                                     End Sub)
        Dim m As New MBtnConsultaPrd
        m.MenuIn2208a_m.PerformClick()
        ' Liberar runs after the menu is closed; these query screens are closed with
        ' Facturacion.Cerrar, not Close.
        m.Close() : m.Dispose() : Facturacion.Liberar()
        Assert.Equal("1 " & Fab & " 16 100", Fila)
    End Sub
    <Fact>
    Public Sub Existencia_Y_Lista_De_Precio_Da_La_Existencia_De_La_Agencia_Y_El_Precio_De_La_Lista()
        Dim Fila As String = ""
        Dialogos.AlAbrir(Of IN2206a)(Sub(f)
                                         f.TxtI21Fab.Text = Fab : f.BtnBuscar.PerformClick()
                                         Dim r = f.DG21.Rows(0)
                                         ' The expected "1 10 100" is one record, the 10 units of
                                         ' agency 1 and the price 100 of list 1.
                                         Fila = f.TxtCanReg.Text & " " & CDec(r.Cells("I22Ex1").Value).ToString("0") & " " & CDec(r.Cells("I52Pvp").Value).ToString("0")
                                         Facturacion.Cerrar(f)
                                     End Sub)
        Dim m As New MBtnConsultaPrd
        Facturacion.Clic(m.BtnIn2206a)
        m.Close() : m.Dispose() : Facturacion.Liberar()
        Assert.Equal("1 10 100", Fila)
    End Sub
    <Fact>
    Public Sub Costos_Por_Capas_Da_Una_Fila_Por_Costo_Con_Sus_Unidades()
        BaseDatos.Sql("INSERT INTO INV29CAP (I29CIA, I29AGE, I29TIP, I29COD, I29PRV, I29COS, I29CUS, I29EX1, I29EX2) VALUES " &
                      "(1, 1, 1, @p0, 1, 4, 1, 6, 3), (1, 1, 1, @p0, 1, 6, 2, 4, 4)", Cod)
        Dim Capas As String = ""
        Dialogos.AlAbrir(Of In2901)(Sub(f)
                                        f.TxtFab.Text = Fab : f.BtnBuscar.PerformClick()
                                        ' Each row becomes "cost:stock1:stock2", sorted as text,
                                        ' so the grid's row order does not change the result
                                        ' "4:6:3,6:4:4".
                                        Capas = String.Join(",", f.DG29.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join(":", {"I29Cos", "I29Ex1", "I29Ex2"}.Select(Function(c) CDec(r.Cells(c).Value).ToString("0")))).OrderBy(Function(x) x))
                                        Facturacion.Cerrar(f)
                                    End Sub)
        Dim m As New MBtnConsultaPrd
        m.MenuIn2901_m.PerformClick()
        m.Close() : m.Dispose() : Facturacion.Liberar()
        Assert.Equal("4:6:3,6:4:4", Capas)
    End Sub
    <Fact>
    Public Sub Existencia_Valorizada_Toma_El_Ultimo_Cierre_Hasta_El_Mes_Pedido()
        BaseDatos.Sql("INSERT INTO INV28A (I28ACIA, I28ATIP, I28ACOD, I28APRV, I28AFEH, I28EXIFIN, I28COSFINB, I28CANCPA) VALUES " &
                      "(1, 1, @p0, 1, '2026-09-30', 8, 40, 8), (1, 1, @p0, 1, '2026-10-31', 12, 72, 4), (1, 1, @p0, 1, '2026-11-30', 20, 150, 8)", Cod)
        Dim Vista As String = ""
        Dialogos.AlAbrir(Of IN2809b)(Sub(f)
                                         f.DateHasta.Value = New Date(2026, 10, 15) : f.TxtTip.Text = "1" : f.TxtI21Cod.Text = Cod.ToString
                                         f.BtnBuscar.PerformClick()
                                         Vista = f.LblCanReg.Text & " " & f.DG21.Rows(0).Cells("I28aFeh").Value & " " & f.LblCanFin.Text & " " & f.LblCanCpa.Text & " " & f.TotCosFin.Text
                                         Facturacion.Cerrar(f)
                                     End Sub)
        Dim m As New MBtnConsultaPrd
        m.MenuIn2809b_m.PerformClick()
        m.Close() : m.Dispose() : Facturacion.Liberar()
        ' Format with "N2" uses the current culture, so the expected text matches the screen
        ' whatever the decimal separator.
        Assert.Equal("Registros: 1 2026-10-31 12 4 " & Format(72D, "N2"), Vista)
    End Sub
    <Fact>
    Public Sub Venta_De_Productos_Del_Cliente_Suma_Unidades_Y_Montos_Del_Periodo()
        ' I00HOY is the system's current date, so the inserted sales fall in the period the screen
        ' opens on.
        Dim Hoy = CStr(BaseDatos.Valor("SELECT I00HOY FROM INV00"))
        BaseDatos.Sql("INSERT INTO INV34MOV (I34IDER, I34CIA, I34AGE, I34DIV, I34TIP, I34COD, I34PRV, I34CLT, I34QUE, I34AUT, I34FEH, I34CAN, I34BRU, I34IMV, I34NET) VALUES " &
                      "(970051, 1, 1, 1, 1, @p0, 1, @p1, 1, 55, @p2, 3, 300, 48, 348), (970052, 1, 1, 1, 1, @p0, 1, @p1, 1, 56, @p2, 2, 200, 32, 232)", Cod, Clt, Hoy)
        Dim Vista As String = ""
        Dialogos.AlAbrir(Of In3406b)(Sub(f)
                                         f.TxtCodClt.Text = Clt.ToString : f.CbUsd.Checked = False : f.BtnBuscar.PerformClick()
                                         Vista = f.TxtCanReg.Text & " " & f.LblCan.Text & " " & f.LblNet.Text & " " & f.DGInv34.Rows(0).Cells("I34Fac").Value
                                         Facturacion.Cerrar(f)
                                     End Sub)
        Dim m As New MBtnConsultaPrd
        m.MenuIn3406b_m.PerformClick()
        m.Close() : m.Dispose() : Facturacion.Liberar()
        Assert.Equal("Reg.: 2 5 Bs: " & Format(580D, "N2") & " 01-55", Vista)
    End Sub
    <Fact>
    Public Sub Movimientos_Del_Producto_Separan_Entradas_Y_Salidas()
        Dim Hoy = CStr(BaseDatos.Valor("SELECT I00HOY FROM INV00"))
        BaseDatos.Sql("INSERT INTO INV32MOV (I32CIA, I32AGE, I32TIP, I32COD, I32PRV, I32FAB, I32FEH, I32TRN, I32CAN) VALUES " &
                      "(1, 1, 1, @p0, 1, @p1, @p2, 145, 5), (1, 1, 1, @p0, 1, @p1, @p2, 146, -2)", Cod, Fab, Hoy)
        Dim Vista As String = ""
        Dialogos.AlAbrir(Of In3206c2)(Sub(f)
                                          f.TxtPrdFab.Text = Fab : f.BtnBuscar.PerformClick()
                                          Vista = f.LblCanReg.Text & " " & f.LblCanTot.Text & " " & f.LblCanSum.Text & " " & f.LblCanRes.Text
                                          Facturacion.Cerrar(f)
                                      End Sub)
        Dim m As New MBtnConsultaPrd
        m.MenuIn3206c2_m.PerformClick()
        m.Close() : m.Dispose() : Facturacion.Liberar()
        Assert.Equal("Registros: 2 Total: 3 5 -2", Vista)
    End Sub
    <Fact>
    Public Sub Existencia_Por_Agencia_Da_Una_Columna_Por_Agencia_Con_Su_Ultima_Venta()
        BaseDatos.Sql("UPDATE INV21FAB SET I21LIN = 97 WHERE I21COD = @p0;" &
                      "INSERT INTO INV22EXI (I22CIA, I22AGE, I22TIP, I22COD, I22PRV, I22FAB, I22EX1, I22DAT2) VALUES (1, @p1, 1, @p0, 1, @p2, 5, '2026-11-20')", Cod, Ag2, Fab)
        Dim Vista As String = ""
        Dialogos.AlAbrir(Of In2207a)(Sub(f)
                                         f.TxtLinNro.Text = "97" : f.BtnBuscar.PerformClick()
                                         Dim r = CType(f.DG22.Rows(0).DataBoundItem, DataRowView)
                                         ' Agency columns are named by agency code: I22Exi01 and
                                         ' I22Exi97 hold stock and I22Dat297 holds agency 97's
                                         ' last sale.
                                         Vista = f.LblTotUni.Text & " " & String.Join(" ", {"I21Fab", "I22Exi", "I22Exi01", "I22Exi97", "I22Dat297"}.Select(Function(c) Trim(r(c).ToString)))
                                         Facturacion.Cerrar(f)
                                     End Sub)
        Dim m As New MBtnConsultaPrd
        m.MenuIn2207a_m.PerformClick()
        m.Close() : m.Dispose() : Facturacion.Liberar()
        Assert.Equal("Total Cia.: 15 " & Fab & " 15 10 5 2026-11-20", Vista)
    End Sub
    <Fact>
    Public Sub Existencia_Nacional_Lineal_De_Todos_Los_Tipos_Da_Una_Columna_Por_Agencia()
        ' The same code under product type 2 at agency 1 with 3 units, so all types should give
        ' 1:10 and 2:3.
        BaseDatos.Sql("INSERT INTO INV22EXI (I22CIA, I22AGE, I22TIP, I22COD, I22PRV, I22FAB, I22EX1) VALUES (1, 1, 2, @p0, 1, @p1, 3)", Cod, Fab)
        Dim Vista As String = ""
        Dialogos.AlAbrir(Of IN2207b)(Sub(f)
                                         Try
                                             f.ComboTipoPrd.SelectedIndex = 0 : f.CBConVenta.Checked = False
                                             ' Searching twice checks that a repeated search does
                                             ' not add the agency columns again. Exactly one
                                             ' column bound to I22Exi01 is expected.
                                             f.BtnBuscar.PerformClick() : f.BtnBuscar.PerformClick()
                                             Dim Filas = f.DG22.Rows.Cast(Of DataGridViewRow).Select(Function(x) CType(x.DataBoundItem, DataRowView)).Where(Function(x) CInt(x("I22Cod")) = Cod)
                                             Vista = f.DG22.Columns.Cast(Of DataGridViewColumn).Count(Function(c) c.DataPropertyName = "I22Exi01") & " " &
                                                     String.Join(",", Filas.OrderBy(Function(x) CInt(x("I22Tip"))).Select(Function(x) x("I22Tip") & ":" & CDec(x("I22Exi01")).ToString("0")))
                                         Catch ex As Exception
                                             ' The error text is put where the result would go, so
                                             ' a failure shows up in the assert below.
                                             Vista = ex.Message
                                         Finally
                                             Facturacion.Cerrar(f)
                                         End Try
                                     End Sub)
        Dim m As New MBtnConsultaPrd
        m.MenuIn2207b_m.PerformClick()
        m.Close() : m.Dispose() : Facturacion.Liberar()
        Assert.Equal("1 1:10,2:3", Vista)
        Assert.Empty(Dialogos.Mensajes)
    End Sub
    <Fact>
    Public Sub Existencia_Por_Agencia_Buscada_Otra_Vez_Da_Las_Mismas_Columnas()
        BaseDatos.Sql("UPDATE INV21FAB SET I21LIN = 97 WHERE I21COD = @p0;" &
                      "INSERT INTO INV22EXI (I22CIA, I22AGE, I22TIP, I22COD, I22PRV, I22FAB, I22EX1, I22DAT2) VALUES (1, @p1, 1, @p0, 1, @p2, 5, '2026-11-20')", Cod, Ag2, Fab)
        Dim Vista As New List(Of String)
        Dialogos.AlAbrir(Of In2207a)(Sub(f)
                                         f.TxtLinNro.Text = "97"
                                         For i = 1 To 2
                                             f.BtnBuscar.PerformClick()
                                             ' Collects the headers of the columns for agencies 0x
                                             ' and 9x after each search. Both searches must give
                                             ' the same list.
                                             Vista.Add(String.Join(",", f.DG22.Columns.Cast(Of DataGridViewColumn).Where(Function(c) c.DataPropertyName.StartsWith("I22Exi0") Or c.DataPropertyName.StartsWith("I22Exi9")).Select(Function(c) c.HeaderText)))
                                         Next
                                         Facturacion.Cerrar(f)
                                     End Sub)
        Dim m As New MBtnConsultaPrd
        m.MenuIn2207a_m.PerformClick()
        m.Close() : m.Dispose() : Facturacion.Liberar()
        Assert.Equal({"01-CEN,97-AGE", "01-CEN,97-AGE"}, Vista.ToArray())
    End Sub
    <Fact>
    Public Sub Resumen_De_Ventas_Da_El_Costo_Y_La_Rata_Sobre_El_Costo()
        Dim Hoy = CStr(BaseDatos.Valor("SELECT I00HOY FROM INV00"))
        BaseDatos.Sql("INSERT INTO INV34MOV (I34IDER, I34CIA, I34AGE, I34DIV, I34TIP, I34COD, I34PRV, I34FEH, I34CAN, I34BRU, I34COT) VALUES " &
                      "(970053, 1, 1, 1, 1, @p0, 1, @p1, -3, 300, -150), (970054, 1, 1, 1, 1, @p0, 1, @p1, -2, 200, -100)", Cod, Hoy)
        Dim Vista As String = ""
        Dialogos.AlAbrir(Of In3406c)(Sub(f)
                                         f.TxtCodFab.Text = Fab : f.CBUsd.Checked = False : f.BtnBuscar.PerformClick()
                                         Vista = f.LblCanReg.Text & " " & f.LblCan.Text & " " & f.LblBru.Text & " " & f.LblCos.Text & " " & f.LblRat.Text
                                         Facturacion.Cerrar(f)
                                     End Sub)
        Dim m As New MBtnConsultaPrd
        m.MenuIn3406c_m.PerformClick()
        m.Close() : m.Dispose() : Facturacion.Liberar()
        Assert.Equal("Reg: 1 5 " & String.Join(" ", {500D, -250D, 2D}.Select(Function(x) Format(x, "N2"))), Vista)
    End Sub
    <Fact>
    Public Sub Calculo_De_Minimos_Y_Maximos_Graba_Existencia_Y_Venta_Historica_Del_Producto()
        BaseDatos.Sql("UPDATE INV21FAB SET I21LIN = 97, I21FAB = 'TST,9706' WHERE I21COD = @p0;" &
                      "INSERT INTO ORC11 (O11CIA, O11TIP, O11LIN, O11SUB, O11MESES, O11FACT) VALUES (1, 1, 97, 0, 6, 1);" &
                      "INSERT INTO INV28EXM (I28CIA, I28TIP, I28COD, I28PRV, I28FINMES, I28CE4, I28CE5) VALUES (1, 1, @p0, 1, '2026-10-31', 4, 2)", Cod)
        Dim Vistas As New List(Of Form)
        Dialogos.AlAbrir(Of Oc2101)(Sub(f)
                                        Vistas.Add(f)
                                        f.TxtO11Tip.Text = "1" : f.BtnValidar.PerformClick()
                                        Dim r = f.Dg11p.Rows.Cast(Of DataGridViewRow).First(Function(x) CInt(x.Cells("O11Lin").Value) = 97)
                                        f.Dg11p.CurrentCell = r.Cells("BtnCal")
                                        Facturacion.Celda(f.Dg11p, f.Dg11p.Columns("BtnCal").Index, r.Index)
                                        f.Close()
                                    End Sub)
        Dialogos.AlAbrir(Of Oc2101a)(Sub(f)
                                         Vistas.Add(f)
                                         f.BtnGenerar.PerformClick()
                                     End Sub)
        Dim m As New OcMenu1
        Facturacion.Clic(m.BtnMaxMin)
        m.Close() : m.Dispose()
        Vistas.ForEach(Sub(v) v.Dispose())
        Assert.True(Dialogos.Dijo("Se Completo el Proceso de Calculo de Minimos y Maximos"), String.Join(" | ", Dialogos.Mensajes))
        Assert.Equal("97 10 6", String.Join(" ", BaseDatos.Leer("SELECT O21LIN, O21EXIHOY, O21CANVTA FROM ORC21 WHERE O21COD = @p0", Cod).Rows(0).ItemArray.Select(Function(x) CDec(x).ToString("0"))))
        Assert.Equal("TST,9706", CStr(BaseDatos.Valor("SELECT O21FAB FROM ORC21 WHERE O21COD = @p0", Cod)))
    End Sub
    <Fact>
    Public Sub Compras_Sugeridas_Pasan_Lo_Sugerido_Al_Modulo_De_Compras()
        BaseDatos.Sql("INSERT INTO ORC11 (O11CIA, O11TIP, O11LIN, O11SUB, O11MESES, O11FACT) VALUES (1, 1, 97, 0, 6, 1);" &
                      "INSERT INTO ORC21 (O21CIA, O21TIP, O21COD, O21PRV, O21FAB, O21LIN, O21CANSUG, O21COSB, O21FCAL) VALUES (1, 1, @p0, 1, @p1, 97, 8, 5, '2026-12-15')", Cod, Fab)
        Dim Vistas As New List(Of Form), Filas As String = ""
        Dialogos.AlAbrir(Of Oc2101)(Sub(f)
                                        Vistas.Add(f)
                                        f.TxtO11Tip.Text = "1" : f.BtnValidar.PerformClick()
                                        Dim r = f.Dg11p.Rows.Cast(Of DataGridViewRow).First(Function(x) CInt(x.Cells("O11Lin").Value) = 97)
                                        f.Dg11p.CurrentCell = r.Cells("BtnVer")
                                        Facturacion.Celda(f.Dg11p, f.Dg11p.Columns("BtnVer").Index, r.Index)
                                        f.Close()
                                    End Sub)
        Dialogos.AlAbrir(Of Oc2106a)(Sub(f)
                                         Vistas.Add(f)
                                         Filas = f.LblCanReg.Text
                                         f.BtnComprar.PerformClick()
                                     End Sub)
        Dim m As New OcMenu1
        Facturacion.Clic(m.BtnMaxMin)
        m.Close() : m.Dispose()
        Vistas.ForEach(Sub(v) v.Dispose())
        Assert.Equal("Registros: 1", Filas)
        Assert.True(Dialogos.Dijo("Ya se Colocaron Los Productos Sugeridos en el Modulo de Compras"), String.Join(" | ", Dialogos.Mensajes))
        Assert.Equal("8 40", String.Join(" ", BaseDatos.Leer("SELECT O22CANPED, O22COSBT FROM ORC22 WHERE O22COD = @p0", Cod).Rows(0).ItemArray.Select(Function(x) CDec(x).ToString("0"))))
    End Sub
    <Fact>
    Public Sub Existencia_Valorizada_Por_Division_Suma_El_Ultimo_Cierre_De_Cada_Division()
        BaseDatos.Sql("INSERT INTO INV28B (B28ACIA, B28ATIP, B28AFEH, B28EXIFIN, B28COSFINB) VALUES " &
                      "(1, 87, '2026-10-31', 10, 100), (1, 87, '2026-11-30', 15, 150), (1, 87, '2026-12-31', 1, 1), (1, 88, '2026-09-30', 2, 20)")
        Dim Vista As String = ""
        Dialogos.AlAbrir(Of IN2809a)(Sub(f)
                                         f.DateHasta.Value = New Date(2026, 11, 15) : f.TxtTip.Text = "" : f.TxtMeses.Text = "0"
                                         f.BtnBuscar.PerformClick()
                                         ' Only rows of types 87 and above are kept, which are the
                                         ' ones inserted by this test.
                                         Vista = String.Join(",", f.DG21.Rows.Cast(Of DataGridViewRow).Select(Function(r) CType(r.DataBoundItem, DataRowView)).Where(Function(r) CInt(r("B28aTip")) >= 87).Select(Function(r) r("B28aTip") & ":" & r("B28aFeh")))
                                         Vista &= " " & f.LblCosFin.Text
                                         Facturacion.Cerrar(f)
                                     End Sub)
        Dim m As New MBtnConsultaPrd
        m.MenuIn2809a_m.PerformClick()
        m.Close() : m.Dispose() : Facturacion.Liberar()
        Assert.Equal("87:2026-11-30,88:2026-09-30 " & Format(170D, "N2"), Vista)
    End Sub
    <Fact>
    Public Sub Ventas_Por_Mes_Reparte_Lo_Vendido_En_Cada_Mes_Del_Periodo()
        BaseDatos.Sql("INSERT INTO INV34MOV (I34IDER, I34CIA, I34AGE, I34TIP, I34COD, I34PRV, I34FEH, I34BRU) VALUES " &
                      "(970055, 1, @p1, 1, @p0, 1, '2026-10-05', 100), (970056, 1, @p1, 1, @p0, 1, '2026-11-10', 40), (970057, 1, @p1, 1, @p0, 1, '2026-11-20', 10)", Cod, Ag2)
        Dim Vista As String = ""
        Dialogos.AlAbrir(Of In3406m)(Sub(f)
                                         f.DateDesde.Value = New Date(2026, 10, 1) : f.DateHasta.Value = New Date(2026, 11, 30)
                                         f.TxtAge.Text = Ag2.ToString : f.TxtTip.Text = "1" : f.CBUsd.Checked = False
                                         f.BtnBuscar.PerformClick()
                                         Vista = String.Join(" ", {f.LblTot00, f.LblTot01, f.LblTot02, f.LblTot12}.Select(Function(l) l.Text))
                                         Facturacion.Cerrar(f)
                                     End Sub)
        Dim m As New MBtnConsultaPrd
        m.MenuIn3406m_m.PerformClick()
        m.Close() : m.Dispose() : Facturacion.Liberar()
        Assert.Equal(String.Join(" ", {100D, 50D, 0D, 150D}.Select(Function(x) Format(x, "N2"))), Vista)
    End Sub
    <Fact>
    Public Sub Analisis_Situacional_De_Una_Agencia_Sin_Existencia_Muestra_Sus_Ventas()
        ' Agency 97 has no stock row for the product here, yet its one sale of 40 must still be
        ' listed.
        BaseDatos.Sql("INSERT INTO INV34MOV (I34IDER, I34CIA, I34AGE, I34TIP, I34COD, I34PRV, I34FEH, I34BRU) VALUES (970098, 1, @p1, 1, @p0, 1, '2026-11-10', 40)", Cod, Ag2)
        Dim Vista As String = ""
        Dialogos.AlAbrir(Of In3406r)(Sub(f)
                                         f.DateDesde.Value = New Date(2026, 11, 1) : f.DateHasta.Value = New Date(2026, 11, 30)
                                         f.TxtAge.Text = Ag2.ToString : f.TxtTip.Text = "1" : f.CBUsd.Checked = False
                                         f.BtnBuscar.PerformClick()
                                         Vista = f.DgInv34.Rows.Count & " " & f.LblTotBru.Text
                                         Facturacion.Cerrar(f)
                                     End Sub)
        Dim m As New MBtnConsultaPrd
        m.MenuIn3406r_m.PerformClick()
        m.Close() : m.Dispose() : Facturacion.Liberar()
        Assert.Equal("1 B: " & Format(40D, "N2"), Vista)
    End Sub
    <Fact>
    Public Sub Ventas_Del_Cliente_Por_Linea_Suman_Unidades_Y_Neto_Del_Dia()
        Dim Hoy = CStr(BaseDatos.Valor("SELECT I00HOY FROM INV00"))
        BaseDatos.Sql("INSERT INTO INV34MOV (I34IDER, I34CIA, I34AGE, I34DIV, I34TIP, I34COD, I34PRV, I34CLT, I34FEH, I34CAN, I34BRU, I34IMV, I34NET) VALUES " &
                      "(970058, 1, 1, 1, 1, @p0, 1, @p1, @p2, -3, 300, 48, 348), (970059, 1, 1, 1, 1, @p0, 1, @p1, @p2, -2, 200, 32, 232)", Cod, Clt, Hoy)
        Dim Vista As String = ""
        Dialogos.AlAbrir(Of In3407b)(Sub(f)
                                         f.TxtI34Clt.Text = Clt.ToString : f.BtnBuscar.PerformClick()
                                         Vista = f.TxtCanReg.Text & " " & f.TxtCan.Text & " " & f.TxtNet.Text
                                         Facturacion.Cerrar(f)
                                     End Sub)
        Dim m As New MBtnConsultaClt
        ' Selecting entry 2 of the combo is expected to open In3407b, which the handler above
        ' drives.
        m.CBoxVta.SelectedIndex = 2
        m.Close() : m.Dispose() : Facturacion.Liberar()
        ' Quantities -3 and -2 give 5, and net 348 + 232 gives 580, in one line row. The expected
        ' text uses the pattern "#,##0.00" to match how this screen formats.
        Assert.Equal("R: 1 5 " & Format(580D, "#,##0.00"), Vista)
    End Sub
    <Fact>
    Public Sub Ventas_Del_Cliente_Por_Linea_Suman_Solo_El_Periodo_Elegido()
        ' The screen opens on this month up to today; a sale of 2001 is outside the period.
        Dim Hoy = CStr(BaseDatos.Valor("SELECT I00HOY FROM INV00"))
        BaseDatos.Sql("INSERT INTO INV34MOV (I34IDER, I34CIA, I34AGE, I34DIV, I34TIP, I34COD, I34PRV, I34CLT, I34FEH, I34CAN, I34BRU, I34IMV, I34NET) VALUES " &
                      "(970058, 1, 1, 1, 1, @p0, 1, @p1, @p2, -3, 300, 48, 348), (970059, 1, 1, 1, 1, @p0, 1, @p1, '2001-01-01', -2, 200, 32, 232)", Cod, Clt, Hoy)
        Dim Vista As String = ""
        Dialogos.AlAbrir(Of In3407b)(Sub(f)
                                         f.TxtI34Clt.Text = Clt.ToString : f.BtnBuscar.PerformClick()
                                         Vista = f.TxtCanReg.Text & " " & f.TxtCan.Text & " " & f.TxtNet.Text
                                         Facturacion.Cerrar(f)
                                     End Sub)
        Dim m As New MBtnConsultaClt
        m.CBoxVta.SelectedIndex = 2
        m.Close() : m.Dispose() : Facturacion.Liberar()
        ' Only the sale dated today counts, so 3 units and 348.
        Assert.Equal("R: 1 3 " & Format(348D, "#,##0.00"), Vista)
    End Sub
    <Fact>
    Public Sub Documentos_De_Movimiento_Interno_Del_Cliente_Se_Listan_Todos_Sin_Mirar_Las_Fechas()
        Dim Hoy = CStr(BaseDatos.Valor("SELECT I00HOY FROM INV00"))
        ' The third document is dated 2001. All three are still expected, because this list does
        ' not filter by date.
        BaseDatos.Sql("INSERT INTO INV31HED (I31IDER, I31CIA, I31AGE, I31CLT, I31FEH, I31DOC, I31TRN) VALUES " &
                      "(970081, 1, 1, @p0, @p1, 81, 145), (970082, 1, 1, @p0, @p1, 82, 146), (970083, 1, 1, @p0, '2001-01-01', 83, 145)", Clt, Hoy)
        Dim Vista As String = ""
        Dialogos.AlAbrir(Of In3106a)(Sub(f)
                                         f.TxtCltNro.Text = Clt.ToString : f.BtnBuscar.PerformClick()
                                         ' Document ids are sorted before joining, so the grid
                                         ' order does not affect the expected list.
                                         Vista = f.LblCanReg.Text & " " & String.Join(",", f.DGInv31.Rows.Cast(Of DataGridViewRow).Select(Function(r) CType(r.DataBoundItem, DataRowView)("I31IDER")).OrderBy(Function(x) x))
                                         Facturacion.Cerrar(f)
                                     End Sub)
        Dim m As New MBtnConsultaPrd
        m.MenuIn3106a_m.PerformClick()
        m.Close() : m.Dispose() : Facturacion.Liberar()
        Assert.Equal("Registros: 3 970081,970082,970083", Vista)
    End Sub
    <Fact>
    Public Sub Existencia_Al_Cierre_Toma_El_Ultimo_Mes_Con_Su_Costo_Promedio()
        BaseDatos.Sql("INSERT INTO INV28EXM (I28CIA, I28AGE, I28TIP, I28COD, I28PRV, I28FINMES, I28EXI, I28PRM) VALUES " &
                      "(1, @p1, 1, @p0, 1, '2026-10-31', 10, 5), (1, @p1, 1, @p0, 1, '2026-11-30', 12, 6)", Cod, Ag2)
        Dim Vista As String = ""
        Dialogos.AlAbrir(Of In2807a)(Sub(f)
                                         f.TxtAge.Text = Ag2.ToString : f.TxtTip.Text = "1" : f.CB_Sit.Checked = False : f.CBMoney.Checked = False
                                         f.DateHasta.Value = New Date(2026, 10, 10) : f.BtnEnter.PerformClick()
                                         Dim r = CType(f.DgInv28.Rows(0).DataBoundItem, DataRowView)
                                         Vista = f.LblCanReg.Text & " " & r("I28FinMes") & " " & CDec(r("I28ExiFin")).ToString("0") & " " & f.LblTotCosto.Text
                                         Facturacion.Cerrar(f)
                                     End Sub)
        Dim m As New MBtnConsultaPrd
        m.MenuIn2807a_m.PerformClick()
        m.Close() : m.Dispose() : Facturacion.Liberar()
        Assert.Equal("Registros: 1 2026-10-31 10 " & Format(50D, "N2"), Vista)
    End Sub
    <Fact>
    Public Sub Consolidar_Capas_Iguales_Deja_Una_Con_Toda_Su_Existencia()
        ' Two equal layers (same agency, document, costs and stock), as two equal receipt lines leave them: no screen here makes them.
        BaseDatos.Sql("INSERT INTO INV29CAP (I29CIA, I29AGE, I29TIP, I29COD, I29PRV, I29AUT, I29COS, I29CUS, I29EX1, I29EX2) VALUES " &
                      "(1, 1, 1, @p0, 1, 5, 4, 1, 3, 3), (1, 1, 1, @p0, 1, 5, 4, 1, 3, 3)", Cod)
        ' Without an end, the consolidation would run on forever: after 60 seconds its layers are taken away, which ends it.
        Dim Termino As New Threading.ManualResetEvent(False), Colgado As Boolean = False
        Dim Guardia As New Threading.Thread(Sub()
                                                ' The watchdog waits up to 60 seconds for Termino.
                                                ' If Termino is set in time it does nothing;
                                                ' otherwise it flags the hang and deletes the
                                                ' layers.
                                                If Termino.WaitOne(60000) Then Return
                                                Colgado = True
                                                BaseDatos.Sql("DELETE FROM INV29CAP WHERE I29COD = @p0", Cod)
                                            End Sub)
        Guardia.Start()
        Dim Vista As String = "", Vistas As New List(Of Form)
        Dialogos.AlAbrir(Of In2901)(Sub(f)
                                        Vistas.Add(f)
                                        f.TxtFab.Text = Fab : f.BtnBuscar.PerformClick()
                                        Dim r = f.DG29.Rows(0)
                                        f.DG29.CurrentCell = r.Cells("I29Cos")
                                        ' Raising the event on the first layer's cost cell is
                                        ' expected to open IN2901a, where the layers can be
                                        ' consolidated.
                                        Facturacion.Celda(f.DG29, f.DG29.Columns("I29Cos").Index, r.Index)
                                        f.Close()
                                    End Sub)
        Dialogos.AlAbrir(Of IN2901a)(Sub(f)
                                         Vistas.Add(f)
                                         f.Btn_Consolidar.PerformClick()
                                         ' Signalled as soon as consolidation returns, so the
                                         ' watchdog stops waiting.
                                         Termino.Set()
                                         Vista = f.LblCanRegis.Text & " " & f.LblExiTot.Text
                                         f.Close()
                                     End Sub)
        Dim m As New MBtnConsultaPrd
        m.MenuIn2901_m.PerformClick()
        ' Termino is set again in case the handler never ran. Join waits for the watchdog to end,
        ' so Colgado is final before it is asserted.
        Termino.Set() : Guardia.Join()
        m.Close() : m.Dispose() : Vistas.ForEach(Sub(v) v.Dispose())
        Assert.False(Colgado, "Consolidar no termino")
        Assert.Equal("Registros: 1 Existencia Total: 6", Vista)
        ' The two 3-unit layers must become a single layer holding 6.
        Assert.Equal("6", String.Join(",", BaseDatos.Leer("SELECT I29EX2 FROM INV29CAP WHERE I29COD = @p0", Cod).Rows.Cast(Of DataRow).Select(Function(x) x(0).ToString)))
    End Sub
    <Fact>
    Public Sub Producto_Que_No_Se_Pudo_Eliminar_Se_Vuelve_A_Abrir_En_La_Misma_Ventana()
        ' A sales movement for the product is what makes the delete fail.
        BaseDatos.Sql("INSERT INTO INV34MOV (I34IDER, I34CIA, I34AGE, I34TIP, I34COD, I34PRV, I34FEH) VALUES (970060, 1, 1, 1, @p0, 1, '2026-11-10')", Cod)
        Dim Vistas As New List(Of Form), Codigo As String = ""
        Dialogos.AlAbrir(Of IN2001)(Sub(f)
                                        Vistas.Add(f)
                                        ' The second validation reopens IN2001a in the same window
                                        ' after the failed delete. Each opening uses the next
                                        ' IN2001a handler registered below, in order.
                                        For i = 1 To 2
                                            f.TxtI20Tip.Text = "1" : f.TxtI20Cod.Text = Cod.ToString : f.BtnValidar.PerformClick()
                                        Next
                                        f.Close()
                                    End Sub)
        Dialogos.AlAbrir(Of IN2001a)(Sub(f)
                                         Vistas.Add(f) : f.BtnEliminar.PerformClick() : f.Close()
                                     End Sub)
        Dialogos.AlAbrir(Of IN2001a)(Sub(f)
                                         Vistas.Add(f) : Codigo = f.TxtI20Cod.Text : f.Close()
                                     End Sub)
        Dim m As New OcMenu1
        Facturacion.Clic(m.BtnProducto)
        m.Close() : m.Dispose()
        Vistas.ForEach(Sub(v) v.Dispose())
        Assert.True(Dialogos.Dijo("Este PRODUCTO no se puede Eliminar"), String.Join(" | ", Dialogos.Mensajes))
        Assert.Equal(Cod.ToString, Codigo)
        ' Exactly one message is expected: the refusal to delete, with no error from reopening.
        Assert.Single(Dialogos.Mensajes)
    End Sub
End Class
