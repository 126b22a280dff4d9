Imports System.Reflection
Imports MenuFact

''' <summary>Products menu: goods set aside for a special customer (In4501c1) moved to the customer's agency and back.</summary>
Public Class ProductosTests
    Implements IDisposable
    Const Clt As Integer = 9700006, Cod As Integer = 9706, Fab As String = "TST-9706", Ag2 As Integer = 97

    Public Sub New()
        Facturacion.Entrar()
        Limpiar()
        Facturacion.Agencia(Ag2, True)
        BaseDatos.Sql("INSERT INTO CLT01 (C01COD, C01NAM, C01NAML, C01SIT) VALUES (@p0, 'CLIENTE ESPECIAL', 'CLIENTE ESPECIAL', 'A');" &
                      "INSERT INTO INV20PRD (I20CIA, I20TIP, I20COD, I20TDA) VALUES (1, 1, @p1, 0);" &
                      "INSERT INTO INV21FAB (I21CIA, I21TIP, I21COD, I21PRV, I21FAB, I21NAM, I21SOR, I21COP) VALUES (1, 1, @p1, 1, @p2, 'PRODUCTO ESPECIAL', 0, 5);" &
                      "INSERT INTO INV22EXI (I22CIA, I22AGE, I22TIP, I22COD, I22PRV, I22FAB, I22EX1) VALUES (1, 1, 1, @p1, 1, @p2, 10);" &
                      "INSERT INTO INV52LPR (I52CIA, I52NRO, I52TIP, I52COD, I52PRV, I52PVP, I52USDF) VALUES (1, 1, 1, @p1, 1, 100, 2);" &
                      "INSERT INTO INV05TRN (I05TRN, I05NOM, I05LOK, I05NIV, I05PQD, I05TRX, I05ISG, I05IEX, I05IXX) VALUES " &
                      "(145, 'SEPARA CLIENTE ESPECIAL', 'N', 9, 5, 146, '-', 0, 1), (146, 'RECIBE CLIENTE ESPECIAL', 'N', 9, 5, 145, '+', 0, 1)", Clt, Cod, Fab)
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
                      "DELETE FROM INV29CAP WHERE I29COD = @p1; DELETE FROM INV22EXI WHERE I22COD = @p1; DELETE FROM INV52LPR WHERE I52COD = @p1;" &
                      "DELETE FROM INV21FAB WHERE I21COD = @p1; DELETE FROM INV20PRD WHERE I20COD = @p1; DELETE FROM CLT01 WHERE C01COD = @p0;" &
                      "DELETE FROM INV05TRN WHERE I05TRN IN (145, 146); DELETE FROM INV04I WHERE I04AGE = @p2", Clt, Cod, Ag2)
    End Sub

    Private Function Exi() As String
        Return String.Join(" ", BaseDatos.Leer("SELECT I22AGE, I22EX1 FROM INV22EXI WHERE I22COD = @p0 ORDER BY I22AGE", Cod).Rows.Cast(Of DataRow).Select(Function(r) r(0) & ":" & r(1)))
    End Function

    Private Sub Orden(f As In4501c1, pBoton As String)
        Dim r = f.DgInv45a.Rows.Cast(Of DataGridViewRow).First(Function(x) CInt(x.Cells("I45aIde").Value) = CInt(BaseDatos.Valor("SELECT I45AIDE FROM INV45A WHERE I45ACLT = @p0", Clt)))
        f.DgInv45a.CurrentCell = r.Cells(pBoton)
        f.GetType().GetMethod("DgInv45a_CellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f.DgInv45a, New DataGridViewCellEventArgs(f.DgInv45a.Columns(pBoton).Index, r.Index)})
    End Sub

    <Fact>
    Public Sub Separar_Para_Cliente_Especial_Pasa_La_Existencia_A_Su_Agencia_Y_Devolver_La_Regresa()
        Dim Separado As String = "", Devuelto As String = "", Vista As Form = Nothing
        Dialogos.AlAbrir(Of In4501c1)(Sub(f)
                                          Try
                                          f.TxtClt.Text = Clt.ToString : f.TxtAg2.Text = Ag2.ToString
                                          f.ComboTrn.SelectedIndex = f.ComboTrn.Items.IndexOf("145-SEPARA CLIENTE ESPECIAL")
                                          f.BtnNueva.PerformClick()
                                          f.TxtTip.Text = "1" : f.TxtFab.Text = Fab : f.TxtCan.Text = "4"
                                          f.BtnAgregar.PerformClick()
                                          Orden(f, "BtnSep")
                                          Separado = Exi()
                                          f.ComboSt1.SelectedIndex = 2 : f.BtnRef.PerformClick()
                                          Orden(f, "BtnDev")
                                          Devuelto = Exi()
                                          Catch ex As Exception
                                          Devuelto = ex.ToString
                                          Finally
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
End Class
