Imports System.Reflection
Imports MenuFact

''' <summary>Transfers between agencies (In4606a): a new request (In4601a) asked of another agency, then its detail (In4605a).</summary>
Public Class TransferenciasTests
    Implements IDisposable
    Const Cod As Integer = 9707, Fab As String = "TST-9707", Ag2 As Integer = 97

    Public Sub New()
        Facturacion.Entrar()
        Limpiar()
        Facturacion.Agencia(Ag2, True)
        BaseDatos.Sql("INSERT INTO INV21FAB (I21CIA, I21TIP, I21COD, I21PRV, I21FAB, I21NAM, I21SOR) VALUES (1, 1, @p0, 1, @p1, 'PRODUCTO TRASLADO', 0);" &
                      "INSERT INTO INV22EXI (I22CIA, I22AGE, I22TIP, I22COD, I22PRV, I22FAB, I22EX1) VALUES (1, @p2, 1, @p0, 1, @p1, 20)", Cod, Fab, Ag2)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Limpiar()
        Facturacion.Agencia(Ag2, False)
    End Sub

    Private Sub Limpiar()
        BaseDatos.Sql("DELETE FROM INV45PED WHERE I45AGE = @p1; DELETE FROM INV46PED WHERE I46COD = @p0;" &
                      "DELETE FROM INV22EXI WHERE I22COD = @p0; DELETE FROM INV21FAB WHERE I21COD = @p0", Cod, Ag2)
    End Sub

    <Fact>
    Public Sub Solicitud_Nueva_Graba_Cabecera_Y_Lineas_Con_Su_Numero_Y_El_Detalle_No_Cambia_La_Agencia()
        Dim Ide0 = CInt(BaseDatos.Valor("SELECT I00IDE5 FROM INV00"))
        Dim Vistas As New List(Of Form), Agencia As Integer = 0
        Dialogos.AlAbrir(Of In4606a)(Sub(f)
                                         Vistas.Add(f)
                                         Try
                                             f.MenuIn4601a.PerformClick()
                                             f.TxtAgeSol.Text = "1" : f.ComboQueVer.SelectedIndex = 0 : f.BtnBuscar.PerformClick()
                                             Dim r = f.DgInv45.Rows.Cast(Of DataGridViewRow).First(Function(x) CInt(x.Cells("I45Age").Value) = Ag2)
                                             f.DgInv45.CurrentCell = r.Cells("BtnVer")
                                             f.GetType().GetMethod("DgInv45_CellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f.DgInv45, New DataGridViewCellEventArgs(f.DgInv45.Columns("BtnVer").Index, r.Index)})
                                             Agencia = SaguFact.FacDTMem.ww02a.I02Age
                                         Finally
                                             f.Close()
                                         End Try
                                     End Sub)
        Dialogos.AlAbrir(Of In4601a)(Sub(f)
                                         Vistas.Add(f)
                                         f.TxtAgeEnv.Text = Ag2.ToString : f.TxtTip.Text = "1" : f.TxtFab.Text = Fab : f.TxtCan.Text = "5"
                                         f.BtnAgregar.PerformClick()
                                         f.BtnGrabar.PerformClick()
                                         f.Close()
                                     End Sub)
        Dialogos.AlAbrir(Of In4605a)(Sub(f)
                                         Vistas.Add(f)
                                         f.Close()
                                     End Sub)
        Dim m As New MBtnProductos
        Facturacion.Clic(m.BtnPrdTrf)
        m.Close() : m.Dispose()
        Vistas.ForEach(Sub(v) v.Dispose())
        Assert.True(Dialogos.Dijo("Solicitud de Transferencia Grabada, Numero: " & (Ide0 + 1)), String.Join(" | ", Dialogos.Mensajes))
        Assert.Equal("1 1 1", String.Join(" ", BaseDatos.Leer("SELECT I45CIA, I45AG3, I45ITM FROM INV45PED WHERE I45AGE = @p0 AND I45DOC = @p1", Ag2, Ide0 + 1).Rows(0).ItemArray))
        Assert.Equal("5 5 " & Fab, String.Join(" ", BaseDatos.Leer("SELECT I46CAN, I46CANP, Trim(I46FAB) FROM INV46PED WHERE I46COD = @p0", Cod).Rows(0).ItemArray))
        Assert.Equal(3, Vistas.Count)
        Assert.Equal(1, Agencia)
    End Sub
End Class
