Imports MenuCont

''' <summary>Account reports of MBtnInformes: account statement, cuts by auxiliary and by cost centre, account balances (grid print and Excel) and income statement by project.</summary>
Public Class CuentasInformesTests
    Implements IDisposable

    Public Sub New()
        Conta.Entrar()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Conta.Limpiar()
    End Sub

    <Fact>
    Public Sub Estado_De_Cuenta_Del_Lapso_Con_Saldo_Anterior_Y_Su_Impresion()
        BaseDatos.Sql("INSERT INTO Con11Sal (C11Cia, C11Ct1, C11Ct2, C11Ct3, C11Ct4, C11CtaL, C11AuxL, C11CdcL, C11Ejr, C11Pdo, C11Deb, C11Hab) VALUES (@p0, 1, 1, 1, 1, '1101010000000', ' ', ' ', 2026, 0, 40, 0)", Conta.Cia)
        Conta.Comprobante("COBRO", "1.1.01.01", "D", "150", "410", "H", "150")
        Dim Visto As New List(Of String)
        Dim Rep As New List(Of Object)
        Conta.AlAbrir(Of CH1307a)(Sub(f)
                                      f.TxtCuenta.Text = "1.1.01.01"
                                      f.TxtPdoD.Text = "1" : f.TxtPdoH.Text = "12"
                                      f.BtnBuscar.PerformClick()
                                      ' Captured before printing, while the grid still shows the
                                      ' search result.
                                      Visto.Add(f.DgCon13.RowCount & " " & f.TxtSalAnter.Text & " " & f.TxtTotDebe.Text & " " & f.TxtSalActual.Text)
                                      Conta.Reporte(Rep)
                                      f.BtnImprimir.PerformClick()
                                      f.Close()
                                  End Sub)
        Conta.Informe("3.1")
        ' One movement; previous balance 40 plus debit 150 gives a current balance of 190.
        Assert.Equal("1 40.00 150.00 190.00", Visto(0))
        ' The printed dataset carries the grid rows under the table name DgCon13, one per
        ' movement.
        Assert.Equal(1, CType(Rep(0).DataSource, DataSet).Tables("DgCon13").Rows.Count)
    End Sub

    <Fact>
    Public Sub Estado_De_Cuenta_Sin_Auxiliar_Tras_Consultar_Uno()
        BaseDatos.Sql("UPDATE Con03 SET C03Aux = 1 WHERE C03Cia = @p0 AND C03CtaL = '1101020000000'", Conta.Cia)
        Conta.Entrar_Sin_Limpiar()
        Conta.Comprobante("COBRO", "1.1.01.01", "D", "25", "4.1.01", "H", "25")
        Dim Visto As New List(Of String)
        Conta.AlAbrir(Of CH1307a)(Sub(f)
                                      f.TxtPdoD.Text = "1" : f.TxtPdoH.Text = "12"
                                      ' Bank account by its auxiliary 1 (no rows), then cash, which takes no auxiliary
                                      f.TxtCuenta.Text = "1.1.01.02" : f.TxtC13AUX.Text = "1"
                                      ' First search, by the bank account and auxiliary 1, returns
                                      ' no rows; it leaves the auxiliary box filled.
                                      f.BtnBuscar.PerformClick()
                                      f.TxtCuenta.Text = "1.1.01.01"
                                      ' Second search, on cash, which takes no auxiliary; the
                                      ' expected count of 1 shows the auxiliary left from the
                                      ' first search is not applied to it.
                                      f.BtnBuscar.PerformClick()
                                      Visto.Add(f.LblCanReg.Text.Trim & " " & f.TxtTotDebe.Text)
                                      f.Close()
                                  End Sub)
        Conta.Informe("3.1")
        ' Only the outer spaces of the label are trimmed, so the double space after "Registros:"
        ' is part of the expected text.
        Assert.Equal("Registros:  1 25.00", Visto(0))
    End Sub

    <Fact>
    Public Sub Corte_De_Cuenta_Por_Auxiliar_Y_Por_Centro_De_Costo()
        Dim Ide = Conta.Comprobante("VENTA A CREDITO", "1.1.01.01", "D", "70", "410", "H", "70")
        ' Moves the debit line to auxiliary 1/2 and to cost centre C1, levels 1 and 1, so the same
        ' movement is found by both the cut by auxiliary and the cut by cost centre.
        BaseDatos.Sql("UPDATE Con13Det SET C13Ide = 1, C13Aux = 2, C13AuxL = '010000002', C13CdC = 'C1', C13Nv1 = 1, C13Nv2 = 1, C13CdcL = 'C101010000' WHERE C13IdeCpb = @p0 AND C13DoH = 'D'", Ide)
        Dim Visto As New List(Of String)
        Dim Rep As New List(Of Object)
        Conta.AlAbrir(Of CH1308a)(Sub(f)
                                      f.TxtC13Ide.Text = "1" : f.TxtC13AUX.Text = "2"
                                      f.TxtPdoD.Text = "1" : f.TxtPdoH.Text = "12"
                                      f.BtnBuscar.PerformClick()
                                      ' Row count, total debit and current balance; with no
                                      ' earlier balance the current balance equals the debit.
                                      Visto.Add(f.DgCon13.RowCount & " " & f.TxtTotDebe.Text & " " & f.TxtSalActual.Text)
                                      Conta.Reporte(Rep)
                                      f.BtnImprimir.PerformClick()
                                      f.Close()
                                  End Sub)
        Conta.AlAbrir(Of CH1309a)(Sub(f)
                                      f.TxtC13Cdc.Text = "C1" : f.TxtC13Nv1.Text = "1" : f.TxtC13NV2.Text = "1"
                                      f.TxtPdoD.Text = "1" : f.TxtPdoH.Text = "12"
                                      f.BtnBuscar.PerformClick()
                                      Visto.Add(f.DgCon13.RowCount & " " & f.TxtTotDebe.Text & " " & f.TxtSalActual.Text)
                                      Conta.Reporte(Rep)
                                      f.BtnImprimir.PerformClick()
                                      f.Close()
                                  End Sub)
        ' Both items are picked in turn; each opens one of the two forms handled above.
        Conta.Informe("3.2")
        Conta.Informe("3.3")
        ' Each cut finds the single line of 70, and its balance is 70.
        Assert.Equal({"1 70.00 70.00", "1 70.00 70.00"}, Visto.ToArray)
        ' One report per print click, so two entries in Rep.
        Assert.Equal(2, Rep.Count)
    End Sub

    <Fact>
    Public Sub Corte_De_Cuenta_Por_Auxiliar_Sin_Movimientos_Muestra_El_Saldo_Anterior()
        ' Only an opening balance of 50, in period 0, for auxiliary 97/5; there are no movements
        ' for it.
        BaseDatos.Sql("INSERT INTO Con11Sal (C11Cia, C11Ct1, C11Ct2, C11Ct3, C11Ct4, C11CtaL, C11Ide, C11Aux, C11AuxL, C11CdC, C11Nv1, C11Nv2, C11CdcL, C11Ejr, C11Pdo, C11Deb, C11Hab) VALUES " &
                      "(@p0, 1, 1, 1, 1, '1101010000000', 97, 5, '970000005', ' ', 0, 0, ' ', 2026, 0, 50, 0)", Conta.Cia)
        Dim Visto As String = ""
        Conta.AlAbrir(Of CH1308a)(Sub(f)
                                      f.TxtC13Ide.Text = "97" : f.TxtC13AUX.Text = "5"
                                      ' Only period 12 is searched, so the period-0 balance
                                      ' becomes the previous balance.
                                      f.TxtPdoD.Text = "12" : f.TxtPdoH.Text = "12"
                                      f.BtnBuscar.PerformClick()
                                      Visto = f.DgCon13.RowCount & " " & f.TxtSalAnter.Text & " " & f.TxtSalActual.Text
                                      f.Close()
                                  End Sub)
        Conta.Informe("3.2")
        ' No rows, and the previous balance of 50 carries unchanged to the current balance.
        Assert.Equal("0 50.00 50.00", Visto)
        ' The list of shown messages is given as the failure text, so a missing message shows what
        ' was said instead.
        Assert.True(Dialogos.Dijo("NO tiene registros"), String.Join(" | ", Dialogos.Mensajes))
    End Sub

    <Fact>
    Public Sub Saldos_De_Cuentas_Con_Impresion_Y_Excel()
        ' Account totals for period 12: two rows of account 1 at 100 debit and 30 credit each, and
        ' one row of account 4 with 70 credit.
        BaseDatos.Sql("INSERT INTO Con11Tot (C1TCia, C1TEjr, C1TCtaL, C1TPdo, C1TNro, C1TDeb, C1THab) VALUES " &
                      "(@p0, 2026, '1100000000000', 12, 2, 100, 30), (@p0, 2026, '1101010000000', 12, 4, 100, 30), (@p0, 2026, '4100000000000', 12, 2, 0, 70)", Conta.Cia)
        Dim Visto As New List(Of String)
        Dim Rep As New List(Of Object)
        Conta.AlAbrir(Of Ch1121a)(Sub(f)
                                      f.TxtCuentaD.Text = "1" : f.TxtCuentaH.Text = "1"
                                      ' The last item of the level box is taken, so the deepest
                                      ' level is listed.
                                      f.BoxNivel.SelectedIndex = f.BoxNivel.Items.Count - 1
                                      f.BtnBuscar.PerformClick()
                                      Visto.Add(f.DgCon11.RowCount & " " & f.TxtTotDebe.Text & " " & f.TxtTotHaber.Text & " " & f.TxtSalActual.Text)
                                      Conta.Reporte(Rep)
                                      f.BtnImprimir.PerformClick()
                                      ' The Excel export runs after the print; only its message is
                                      ' checked.
                                      f.BtnExcel.PerformClick()
                                      f.Close()
                                  End Sub)
        Conta.Informe("3.4")
        ' The range 1 to 1 keeps the two account-1 rows: debit 100+100 = 200, credit 30+30 = 60,
        ' balance 200-60 = 140; the account-4 row is outside the range.
        Assert.Equal("2 200.00 60.00 140.00", Visto(0))
        ' The printed dataset holds the same two rows, under the table name DgCon13.
        Assert.Equal(2, CType(Rep(0).DataSource, DataSet).Tables("DgCon13").Rows.Count)
        Assert.True(Dialogos.Dijo("Ubique su Hoja de Excel"), String.Join(" | ", Dialogos.Mensajes))
    End Sub

    <Fact>
    Public Sub Saldos_De_Cuentas_Tras_Mayorizar_Comprobantes()
        Conta.Comprobante("VENTA CONTADO", "1.1.01.01", "D", "80", "410", "H", "80")
        Conta.Comprobante("PAGO GASTOS", "510", "D", "30", "1.1.01.01", "H", "30")
        Dim Visto As New List(Of String)
        Conta.AlAbrir(Of Ch1121a)(Sub(f)
                                      f.TxtCuentaD.Text = "1" : f.TxtCuentaH.Text = "1"
                                      f.BoxNivel.SelectedIndex = f.BoxNivel.Items.Count - 1
                                      f.BtnBuscar.PerformClick()
                                      For Each r As DataGridViewRow In f.DgCon11.Rows
                                          ' Values are read from the bound DataRow instead of the
                                          ' cells, so they come unformatted and are formatted here
                                          ' to 0.00.
                                          Dim d = CType(r.DataBoundItem, DataRowView).Row
                                          Visto.Add(CStr(d("C03CtaE")).Trim & " " & Format(d("C1TDeb"), "0.00") & " " & Format(d("C1THab"), "0.00") & " " & Format(d("C1tSaldo"), "0.00"))
                                      Next
                                      f.Close()
                                  End Sub)
        Conta.Informe("3.4")
        Assert.Equal({"1 80.00 30.00 50.00", "1.1 80.00 30.00 50.00", "1.1.01 80.00 30.00 50.00", "1.1.01.01 80.00 30.00 50.00"}, Visto.ToArray)
    End Sub

    <Fact>
    Public Sub Estado_De_Resultados_Por_Proyecto_Con_Impresion_Y_Excel()
        ' Adds an income account 4.1.02 and an expense account 5.1.02, two projects under cost
        ' centre C1, and period-12 balances: project 1 with 100 credit income and 30 debit
        ' expense, project 2 with 50 credit income.
        BaseDatos.Sql("INSERT INTO Con03 (C03Cia, C03Ct1, C03Ct2, C03Ct3, C03Ct4, C03Ct5, C03Ct6, C03Ct7, C03Nom, C03CtaL, C03CtaE, C03Flg, C03Top, C03Ordt) VALUES " &
                      "(@p0, 4, 1, 2, 0, 0, 0, 0, 'VENTAS CONTADO', '4102000000000', '4.1.02', 3, 'M', 'I'), (@p0, 5, 1, 2, 0, 0, 0, 0, 'NOMINA', '5102000000000', '5.1.02', 3, 'M', 'G');" &
                      "INSERT INTO Con05CDC (C05Cia, C05CdC, C05Nv1, C05Nv2, C05Nv3, C05Nv4, C05Nom, C05CdCw, C05Nv1w) VALUES " &
                      "(@p0, 'C1', 1, 0, 0, 0, 'OBRA NORTE', 'C1', 1), (@p0, 'C1', 2, 0, 0, 0, 'OBRA SUR', 'C1', 2);" &
                      "INSERT INTO Con11Sal (C11Cia, C11Ct1, C11Ct2, C11Ct3, C11Ct4, C11CtaL, C11AuxL, C11CdC, C11Nv1, C11CdcL, C11Ejr, C11Pdo, C11Deb, C11Hab) VALUES " &
                      "(@p0, 4, 1, 2, 0, '4102000000000', ' ', 'C1', 1, 'C101000000', 2026, 12, 0, 100), (@p0, 5, 1, 2, 0, '5102000000000', ' ', 'C1', 1, 'C101000000', 2026, 12, 30, 0)," &
                      "(@p0, 4, 1, 2, 0, '4102000000000', ' ', 'C1', 2, 'C102000000', 2026, 12, 0, 50)", Conta.Cia)
        ' The new accounts and cost centres are inserted after Conta.Entrar loaded its tables, so
        ' they are loaded again here.
        Conta.Entrar_Sin_Limpiar()
        Dim Visto As New List(Of String)
        Conta.AlAbrir(Of Ch1135)(Sub(f)
                                     f.BtnValidar.PerformClick()
                                     f.BtnListado.PerformClick()
                                 End Sub)
        Conta.AlAbrir(Of Ch1135a)(Sub(f)
                                      For Each r As DataGridViewRow In f.DGSaldo.Rows
                                          Visto.Add(String.Join(";", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) CStr(c.FormattedValue).Trim)))
                                      Next
                                      ' Registered inside the list handler, before BtnPrint, so it
                                      ' runs on the preview that the print opens; its title is
                                      ' kept for an assertion.
                                      Conta.AlAbrir(Of Form)(Sub(v)
                                                                 Visto.Add(v.Text)
                                                                 v.Close()
                                                             End Sub)
                                      f.BtnPrint.PerformClick()
                                      f.BtnExcel.PerformClick()
                                      f.Close()
                                  End Sub)
        ' Picks the combo item that starts with "1.2a", which opens Ch1135 and, through
        ' BtnListado, Ch1135a.
        Conta.Informe("1.2a")
        ' Per project (amount; share of the income) and in total; the result is income less expenses.
        Assert.Contains("4.1.02;VENTAS CONTADO;-100.00;0.6667;-50.00;0.3333;-150.00;1.0000", Visto)
        ' Project 1: -100 income plus 30 expense gives -70, and -70/150 = -0.4667; project 2: -50,
        ' -0.3333; total -120, and -120/150 = -0.8000.
        Assert.Contains("T.;UTILIDAD O PERDIDA DEL EJERCICIO/PERIODO;-70.00;-0.4667;-50.00;-0.3333;-120.00;-0.8000", Visto)
        Assert.Contains("Vista Previa - Estado de Resultado por Centro de Costo", Visto)
        ' The file name carries company 97, year 2026 and periods 01 to 12, the values set for the
        ' test.
        Assert.True(Dialogos.Dijo("EdoResultado3_Cia97_Ejr2026_Pdo01al12.xlsx"))
    End Sub
End Class
