Imports MenuCont

''' <summary>Reports from MBtnInformes: trial balances (by account, auxiliary and cost centre), Diario de Mayor, Asiento Legal and vouchers in process.</summary>
Public Class InformesTests
    Implements IDisposable

    ''' <summary>
    ''' A new instance per test, each starting from a fresh company 97.
    ''' </summary>
    Public Sub New()
        Conta.Entrar()
    End Sub

    ''' <summary>
    ''' Removes company 97's rows and the forms kept during the test.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Conta.Limpiar()
    End Sub

    ''' <summary>The cells pCols (amounts as 0.00) of the first row of the grid where pCol holds pValor.</summary>
    Private Function Fila(pGrid As DataGridView, pCol As String, pValor As String, ParamArray pCols() As String) As String
        ' First row only; the key cell is trimmed before it is compared, so padded codes still
        ' match.
        Dim r = pGrid.Rows.Cast(Of DataGridViewRow).FirstOrDefault(Function(x) CStr(x.Cells(pCol).Value).Trim = pValor)
        ' A marker string instead of an exception, so a missing row shows up as a clear mismatch
        ' in the assertion.
        If r Is Nothing Then Return "(sin fila)"
        ' Decimal cells are formatted to 0.00 and everything else is trimmed text, so the expected
        ' strings do not depend on the grid's formatting.
        Return String.Join(" ", pCols.Select(Function(c) If(TypeOf r.Cells(c).Value Is Decimal, Format(r.Cells(c).Value, "0.00"), CStr(r.Cells(c).Value).Trim)))
    End Function

    <Fact>
    Public Sub Balance_De_Comprobacion_Por_Cuenta_Auxiliar_Y_Centro_De_Costo()
        BaseDatos.Sql("INSERT INTO Con11Sal (C11Cia, C11Ct1, C11Ct2, C11Ct3, C11Ct4, C11CtaL, C11Ide, C11Aux, C11AuxL, C11CdC, C11Nv1, C11Nv2, C11CdcL, C11Ejr, C11Pdo, C11Deb, C11Hab) VALUES " &
                      "(@p0, 1, 1, 1, 1, '1101010000000', 97, 5, '970000005', 'C1', 1, 1, 'C1010100', 2026, 0, 50, 0)," &
                      "(@p0, 1, 1, 1, 1, '1101010000000', 97, 5, '970000005', 'C1', 1, 1, 'C1010100', 2026, 12, 20, 5)," &
                      "(@p0, 3, 1, 0, 0, '3100000000000', 0, 0, ' ', ' ', 0, 0, ' ', 2026, 12, 0, 65);" &
                      "INSERT INTO Con06i (C06Ide, C06Aux, C06Nom) VALUES (@p0, 5, 'AUXILIAR PRUEBA')", Conta.Cia)
        Dim Visto As New List(Of String)
        Conta.AlAbrir(Of Ch1111a)(Sub(f)
                                      ' Only the current balance of the cash account is read from
                                      ' the trial balance by account.
                                      Visto.Add(Fila(f.DGSaldo, "C03CTAE", "1.1.01.01", "C11SalAct"))
                                      f.Close()
                                  End Sub)
        Conta.AlAbrir(Of Ch1111c)(Sub(f)
                                      Visto.Add(f.DGSaldo.RowCount & " " & Fila(f.DGSaldo, "C03CTAE", "1.1.01.01", "C06IDE", "C06AUX", "C03NOM", "C11SalAnt", "C11DebPdo", "C11HabPdo", "C11SalAct"))
                                      f.Close()
                                  End Sub)
        Conta.AlAbrir(Of Ch1111e)(Sub(f)
                                      Visto.Add(f.DGSaldo.RowCount & " " & Fila(f.DGSaldo, "C03CTAE", "1.1.01.01", "C05NV1", "C05NV2", "C11SalAct"))
                                      f.Close()
                                  End Sub)
        ' The three trial balances are opened by direct calls rather than through Informe; the
        ' handlers registered above run on each.
        Dim Bal As New Ch1111a
        Bal.PrgCh1111a(2026, 12, 6, "07")
        Dim Aux As New Ch1111c
        Aux.PrgCh1111c(2026, 12)
        Dim CdC As New Ch1111e
        CdC.PrgCh1111e(2026, 12)
        ' 50 + 20 - 5 = 65 in all three views: one row per auxiliary and one per cost centre.
        Assert.Equal({"65.00", "1 97 5 CAJA / AUXILIAR PRUEBA 50.00 20.00 5.00 65.00", "1 1 1 65.00"}, Visto.ToArray)
    End Sub

    <Fact>
    Public Sub Balance_De_Comprobacion_De_Una_Compania_Sin_Cuentas_Muestra_Sus_Totales()
        ' Removes the whole chart of company 97, so the trial balance has no accounts to list.
        BaseDatos.Sql("DELETE FROM Con03 WHERE C03Cia = @p0", Conta.Cia)
        Dim Visto As String = ""
        Conta.AlAbrir(Of Ch1111a)(Sub(f)
                                      ' The label's line break is replaced with a space so the
                                      ' count can be compared as one string.
                                      Visto = f.LblCanReg.Text.Replace(vbNewLine, " ")
                                      f.Close()
                                  End Sub)
        Dim Bal As New Ch1111a
        Bal.PrgCh1111a(2026, 12, 6, "07")
        ' Even with no accounts, the label still reports two lines.
        Assert.Equal("LINEAS 2", Visto)
    End Sub

    <Fact>
    Public Sub Diario_De_Mayor_Y_Asiento_Legal_Del_Periodo()
        Conta.Comprobante("VENTA CONTADO", "1.1.01.01", "D", "80", "410", "H", "80")
        Dim Visto As New List(Of String)
        Conta.AlAbrir(Of Ch1112)(Sub(f)
                                     f.BtnBuscar.PerformClick()
                                     Visto.Add(Fila(f.DGSaldo, "C07Nom", "VENTA CONTADO", "C03CtaE", "C11MonDeb"))
                                     f.Close()
                                 End Sub)
        Conta.AlAbrir(Of Ch1113)(Sub(f)
                                     f.TxtNiv.Text = "4"
                                     f.BtnBuscar.PerformClick()
                                     Visto.Add(Fila(f.DGSaldo, "C03CtaE", "1.1.01.01", "C11DebPdo"))
                                     Visto.Add(f.LblCanReg.Text)
                                     f.Close()
                                 End Sub)
        Dim May As New Ch1112
        ' Opened directly, as the trial balances above, so its handler runs here.
        May.PrgCh1112()
        Dim Leg As New Ch1113
        Leg.PrgCh1113()
        ' The voucher's 80 debit appears against the cash account in both listings; the Asiento
        ' Legal totals come from its two lines of 80.
        Assert.Equal({"1.1.01.01 80.00", "80.00", "LINEAS: 2    Total Debe: 80.00    Total Haber: 80.00"}, Visto.ToArray)
    End Sub

    <Fact>
    Public Sub Diario_De_Mayor_Da_A_Cada_Linea_Los_Montos_De_Su_Cuenta_En_El_Periodo()
        Conta.Comprobante("VENTA CONTADO", "1.1.01.01", "D", "80", "410", "H", "80")
        Dim Visto As New List(Of String)
        Conta.AlAbrir(Of Ch1112)(Sub(f)
                                     f.BtnBuscar.PerformClick()
                                     ' The test relies on a TotNiv column in the bound table; only
                                     ' rows above 10 are taken, sorted by it.
                                     For Each r As DataRow In CType(f.DGSaldo.DataSource, DataTable).Select("TotNiv > 10", "TotNiv")
                                         ' Null cells are shown as "(nulo)" so a missing amount
                                         ' fails visibly instead of throwing.
                                         Visto.Add(String.Join(" ", {"C03CtaE", "C11SalAnt", "C11MonDeb", "C11MonHab", "C11SalAct"}.Select(Function(c) If(IsDBNull(r(c)), "(nulo)", If(TypeOf r(c) Is Decimal, Format(r(c), "0.00"), CStr(r(c)).Trim)))))
                                     Next
                                     f.Close()
                                 End Sub)
        Dim May As New Ch1112
        May.PrgCh1112()
        Assert.Equal({"1.1.01.01 80.00 80.00 0.00 0.00", "4.1.01 0.00 0.00 80.00 80.00"}, Visto.ToArray)
    End Sub

    <Fact>
    Public Sub Diario_De_Mayor_Da_Una_Vez_Cada_Linea_De_Una_Cuenta_En_Dos_Centros_De_Costo()
        ' Two lines of the same voucher and account, 10 and 20, differ only in cost centre level
        ' 2; each has its own balance row.
        BaseDatos.Sql("INSERT INTO Con13Det (C13IdeCpb, C13IdeMov, C13Cia, C13Ct1, C13Ct2, C13Ct3, C13Ct4, C13CtaL, C13CdC, C13Nv1, C13Nv2, C13CdcL, C13Ejr, C13Pdo, C13Tip, C13Cpb, C13Feh, C13DoH, C13Mon) VALUES " &
                      "(970001, 970001, @p0, 1, 1, 1, 1, '1101010000000', 'C1', 1, 1, 'C1010100', 2026, 12, 1, 1, '2026-12-05', 'D', 10)," &
                      "(970001, 970002, @p0, 1, 1, 1, 1, '1101010000000', 'C1', 1, 2, 'C1010200', 2026, 12, 1, 1, '2026-12-05', 'D', 20);" &
                      "INSERT INTO Con11Sal (C11Cia, C11Ct1, C11Ct2, C11Ct3, C11Ct4, C11CtaL, C11AuxL, C11CdC, C11Nv1, C11Nv2, C11CdcL, C11Ejr, C11Pdo, C11Deb) VALUES " &
                      "(@p0, 1, 1, 1, 1, '1101010000000', ' ', 'C1', 1, 1, 'C1010100', 2026, 12, 10), (@p0, 1, 1, 1, 1, '1101010000000', ' ', 'C1', 1, 2, 'C1010200', 2026, 12, 20)", Conta.Cia)
        Dim Visto As New List(Of String)
        Conta.AlAbrir(Of Ch1112)(Sub(f)
                                     f.BtnBuscar.PerformClick()
                                     ' Rows with TotNiv 11 are sorted by debit and previous
                                     ' balance so the order of the expected strings is fixed.
                                     For Each r As DataRow In CType(f.DGSaldo.DataSource, DataTable).Select("TotNiv = 11", "C11MonDeb, C11SalAnt")
                                         Visto.Add(Format(r("C11MonDeb"), "0.00") & " " & If(IsDBNull(r("C11SalAnt")), "(nulo)", Format(r("C11SalAnt"), "0.00")))
                                     Next
                                     f.Close()
                                 End Sub)
        Dim May As New Ch1112
        May.PrgCh1112()
        ' Exactly two rows, each with its own amount; a duplicate join over the two balance rows
        ' would add more.
        Assert.Equal({"10.00 10.00", "20.00 20.00"}, Visto.ToArray)
    End Sub

    <Fact>
    Public Sub Comprobantes_En_Proceso_Lista_Los_No_Actualizados_Y_Devuelve_Uno()
        ' Dialog answers are set to No before the vouchers are entered; the test then expects only
        ' the unbalanced one in the list.
        Dialogos.Iniciar(DialogResult.No)
        ' Debit 10 against credit 9 leaves this voucher unbalanced.
        Dim Ide = Conta.Comprobante("PENDIENTE", "1.1.01.01", "D", "10", "310", "H", "9")
        Conta.Comprobante("CUADRADO", "1.1.01.01", "D", "10", "310", "H", "10")
        Dim Visto As String = ""
        Conta.AlAbrir(Of CH1406a)(Sub(f)
                                      ' The marker from Fila would appear here if the pending
                                      ' voucher were not in the grid.
                                      Visto = f.DgCon14.RowCount & " " & Fila(f.DgCon14, "C14IdeCpb", CStr(Ide), "C14St1N")
                                      ' Clicking the select cell of the first row picks the
                                      ' voucher the list returns.
                                      Conta.Clic(f.DgCon14, "BtnSel")
                                      f.Close()
                                  End Sub)
        Dim Lista As New CH1406a
        ' Opened directly with a voucher filter on company 97; RetornoCh1406a holds the row picked
        ' in the handler.
        Lista.ConCH1406a(New clCon14 With {.C14Cia = Conta.Cia})
        ' Only one voucher in process, and its status reads Descuadre.
        Assert.Equal("1 Descuadre", Visto)
        ' The returned voucher is the unbalanced one, with the date Conta.Comprobante gives every
        ' voucher.
        Assert.Equal(Ide & " 2026-12-10", Lista.RetornoCh1406a.C14IdeCpb & " " & Lista.RetornoCh1406a.C14Feh)
    End Sub
End Class
