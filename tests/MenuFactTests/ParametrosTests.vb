Imports MenuFact

''' <summary>Special processes reached from the main menu: the stock-row repair.</summary>
Public Class ParametrosTests
    Implements IDisposable
    Const Cia As Integer = 97, Cod As Integer = 9702

    Public Sub New()
        Facturacion.Entrar()
        Limpiar()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Limpiar()
    End Sub

    Private Sub Limpiar()
        BaseDatos.Sql("DELETE FROM INV01CIA WHERE I01CIA = @p0; DELETE FROM INV32MOV WHERE I32COD = @p1;" &
                      "DELETE FROM INV21FAB WHERE I21COD = @p1; DELETE FROM INV22EXI WHERE I22COD = @p1", Cia, Cod)
    End Sub

    <Fact>
    Public Sub Productos_Sin_Existencia_Crea_El_Registro_Que_Falta()
        BaseDatos.Sql("INSERT INTO INV32MOV (I32CIA, I32AGE, I32TIP, I32COD, I32PRV) VALUES (1, 1, 1, @p0, 1);" &
                      "INSERT INTO INV21FAB (I21CIA, I21TIP, I21COD, I21PRV, I21FAB, I21NAM, I21SOR) VALUES (1, 1, @p0, 1, 'TST-9702', 'PRUEBA', 0)", Cod)
        Dialogos.AlAbrir(Of IN2206e)(Sub(f)
                                         f.BeginInvoke(Sub()
                                                           f.Btn_Reparar.PerformClick()
                                                           f.Btn_Reparar.PerformClick()
                                                           f.Close()
                                                       End Sub)
                                     End Sub)
        Dim w As New IN2206e
        w.Prg_In2206e()
        Assert.True(Dialogos.Dijo("Ya han sido Reparados"))
        Assert.Equal("TST-9702", BaseDatos.Valor("SELECT Trim(I22FAB) FROM INV22EXI WHERE I22CIA = 1 AND I22AGE = 1 AND I22COD = @p0", Cod))
    End Sub
End Class
