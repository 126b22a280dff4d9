Imports System.Reflection

''' <summary>The library browser (Sa0201 -> Sa0306 -> Sa0406) and the result grid, on rows a test hands them.</summary>
Public Class LibreriasTests
    Implements IDisposable

    ''' <summary>
    ''' A new form is built for each test and closed in Dispose.
    ''' </summary>
    Private f As LanmedexSql1

    Public Sub New()
        ' Called before the form is created, as in the other screen's tests.
        Dialogos.Iniciar()
        f = New LanmedexSql1
        f.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        f.Close()
    End Sub

    ' A click on a grid cell, as the user gives it
    Private Sub Pulsar(g As DataGridView, pFila As Integer, pCol As String)
        ' Grid cells have no PerformClick. The test sets the current cell, then calls the
        ' protected OnCellClick through reflection so the form's CellClick handler runs, with the
        ' column index looked up by name.
        g.CurrentCell = g.Rows(pFila).Cells(pCol)
        GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(g, {New DataGridViewCellEventArgs(g.Columns(pCol).Index, pFila)})
    End Sub

    <Fact>
    Public Sub Con_El_Motor_3_De_JalmeTo_Llega_Al_Proveedor_Y_Muestra_El_Error()
        ' Starts at -1 so a handler that never ran can be told apart from a grid with zero rows.
        Dim Filas As Integer = -1
        Dialogos.AlAbrir(Of Sa0201)(Sub(s)
                                        Filas = s.DGS02.Rows.Count
                                        ' The screen is closed inside the handler so BtnSLibr's
                                        ' click can finish and the asserts below can run.
                                        s.Close()
                                    End Sub)
        f.BtnSLibr.PerformClick()
        ' No rows come back. The shared connection settings show engine "3", library HUTILBO and
        ' the constructor-free default server, and the message names the query that was sent.
        Assert.Equal(0, Filas)
        Assert.Equal({"3", "HUTILBO", "127.0.0.1"}, {HsUtil.LanmedexConex.parCualMotor, HsUtil.LanmedexConex.parUtil, HsUtil.LanmedexConex.parRutaMotor})
        Assert.True(Dialogos.Dijo("From HUTILBO.Sag02 Order by S2Syst, S2Libr"))
    End Sub

    <Fact>
    Public Sub Libreria_Tablas_Y_Columnas_Arman_El_Select()
        BaseDatos.Conectar("SQL")
        ' Old rows are deleted first so reruns don't duplicate keys. The data is library TSTLIB,
        ' two tables TSTT1/TSTT2, and two columns of TSTT2: COD in position 1 and NOMB in position
        ' 2.
        BaseDatos.Sql("DELETE FROM Sag02 WHERE S2Libr = 'TSTLIB'; DELETE FROM Sag03 WHERE S3Libr = 'TSTLIB'; DELETE FROM Sag04 WHERE S4File LIKE 'TSTT%';" &
                      "INSERT INTO Sag02 VALUES ('TSTLIB', 'TST', 'Libreria de prueba');" &
                      "INSERT INTO Sag03 VALUES ('TSTT1', 'TSTLIB', 'Tabla uno', '2026-01-01'), ('TSTT2', 'TSTLIB', 'Tabla dos', '2026-01-01');" &
                      "INSERT INTO Sag04 VALUES ('TSTT2', 'COD', 1, 'N', 5, '0', 'Codigo', 'Cod'), ('TSTT2', 'NOMB', 2, 'A', 30, '', 'Nombre', 'Nom')")
        ' Declared outside the handlers, which fill them as each screen opens; they are read only
        ' after the whole chain has closed.
        Dim Tablas, Filtradas As String, Sel1, Sel3 As String
        ' The clicks that open the next screen go through the message loop, so its own action can run
        Dialogos.AlAbrir(Of Sa0201)(Sub(s) s.BeginInvoke(Sub()
                                                            ' TSTLIB's row is found by value because Sag02 may
                                                            ' hold other libraries ahead of it. The screen
                                                            ' closes only after the click has opened and
                                                            ' finished the next one.
                                                            Pulsar(s.DGS02, s.DGS02.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("S2Libr").Value = "TSTLIB").Index, "BtnVer")
                                                            s.Close()
                                                        End Sub))
        Dialogos.AlAbrir(Of Sa0306)(Sub(s)
                                        Tablas = s.LblTablas.Text
                                        ' "TABLAS: 2" is captured before filtering; the "*2"
                                        ' filter then leaves only TSTT2 of the two tables.
                                        s.TxtTabla.Text = "*2" : s.BtnEnter.PerformClick()
                                        Filtradas = s.LblTablas.Text & " " & s.DGS03.Rows(0).Cells("S3File").Value
                                        s.BeginInvoke(Sub()
                                                          Pulsar(s.DGS03, 0, "BtnVer")
                                                          s.Close()
                                                      End Sub)
                                    End Sub)
        Dialogos.AlAbrir(Of Sa0406)(Sub(s)
                                        ' With no column picked yet, the Select uses "a.*".
                                        Sel1 = s.RichSQL.Text
                                        ' Picking NOMB (row 1) and then COD (row 0) lists them in
                                        ' click order, "a.NOMB, a.COD". The later click on COD's
                                        ' S4Tipo cell leaves the Select unchanged.
                                        Pulsar(s.DGS04, 1, "S4Dato") : Pulsar(s.DGS04, 0, "S4Dato") : Pulsar(s.DGS04, 0, "S4Tipo")
                                        Sel3 = s.RichSQL.Text
                                        s.Close()
                                    End Sub)
        ' Only this click starts the chain; everything above only registers handlers.
        f.BtnSLibr.PerformClick()

        Assert.Equal("TABLAS: 2", Tablas)
        Assert.Equal("TABLAS: 1 TSTT2", Filtradas)
        Assert.Equal("Select a.* From TSTLIB.TSTT2 a Where Order By", Sel1)
        Assert.Equal("Select a.NOMB, a.COD From TSTLIB.TSTT2 a Where Order By", Sel3)
        ' The whole chain must finish without any message.
        Assert.Empty(Dialogos.Mensajes)
    End Sub

    <Fact>
    Public Sub Grilla_De_Resultado_Cuenta_Registros_Y_Muestra_Decimales()
        Dim Dt As New DataTable
        Dt.Columns.Add("COD", GetType(Integer)) : Dt.Columns.Add("MONTO", GetType(Decimal))
        ' One amount has three decimals and one is whole, to test how the grid formats each.
        Dt.Rows.Add(1, 1234.567D) : Dt.Rows.Add(2, 30D)
        Dim Cuenta As String, Montos As Object()
        Dialogos.AlAbrir(Of SaguSql2)(Sub(g)
                                          Cuenta = g.LblCanReg.Text
                                          Montos = {g.DGTabla.Rows(0).Cells(1).FormattedValue, g.DGTabla.Rows(1).Cells(1).FormattedValue}
                                          g.Close()
                                      End Sub)
        ' The SaguSql2 handler above reads the count and the formatted cells while the screen is
        ' open.
        Call New SaguSql2().Sq9109b(Dt)
        Assert.Equal("Registros: 2", Cuenta)
        ' 1234.567 is shown like N2 in the current culture, while the whole 30 appears as "30"
        ' with no decimal part.
        Assert.Equal({1234.567D.ToString("N2"), "30"}, Montos)
    End Sub
End Class
