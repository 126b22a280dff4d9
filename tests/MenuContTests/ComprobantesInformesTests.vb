Imports MenuCont

''' <summary>Voucher reports of MBtnInformes: posted, automatic and fixed vouchers, and voucher printing (Crystal stand-in).</summary>
Public Class ComprobantesInformesTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts from Conta.Entrar: company
    ''' 97 freshly created with its chart, periods and voucher type, and none of its movements.
    ''' </summary>
    Public Sub New()
        Conta.Entrar()
    End Sub

    ''' <summary>
    ''' Conta.Limpiar disposes every form the test kept and deletes all rows of company 97, so no
    ''' test sees another's vouchers or balances.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Conta.Limpiar()
    End Sub

    ''' <summary>
    ''' Writes automatic voucher 970001 straight into the tables for 2026 period 12, with two lines
    ''' of 5 (one D, one H) whose count matches C16Can = 2, so the automatic-voucher screens have
    ''' something to find and print.
    ''' </summary>
    Private Sub Automatico()
        BaseDatos.Sql("INSERT INTO Con16Cpb (C16IdeCpb, C16Cia, C16Ejr, C16Pdo, C16Tip, C16Cpb, C16Feh, C16Cpt, C16Can, C16St2, C16Sys) VALUES (970001, @p0, 2026, 12, 1, 7, '2026-12-05', 'FACTURA 1', 2, 2, 'CLI');" &
                      "INSERT INTO Con17Det (C17IdeCpb, C17IdeMov, C17Cia, C17Ejr, C17Pdo, C17CtaL, C17CtaE, C17AuxL, C17CdcL, C17DoH, C17Mon) VALUES (970001, 970001, @p0, 2026, 12, '1101010000000', '1.1.01.01', '000000000', '  00000000', 'D', 5), (970001, 970002, @p0, 2026, 12, '4100000000000', '4.1', '000000000', '  00000000', 'H', 5)", Conta.Cia)
    End Sub

    <Fact>
    Public Sub Impresion_De_Un_Comprobante_Actualizado()
        ' Conta.Comprobante enters the voucher through the entry forms and returns the highest
        ' voucher id of the company afterwards, which is the one just saved.
        Dim Ide = Conta.Comprobante("PAGO IMPRESO", "1.1.01.01", "D", "150", "310", "H", "150")
        Dim Rep As New List(Of Object)
        ' Handlers are only registered here; the form opens later, when Conta.Informe picks the
        ' menu item, so every AlAbrir must come before that call.
        Conta.AlAbrir(Of Ch1210)(Sub(f)
                                     f.TxtC12IdeCpb.Text = Ide
                                     f.BtnBuscar.PerformClick()
                                     ' Conta.Reporte must be registered before the print click: it
                                     ' answers the print options form and stores the preview's
                                     ' report source in Rep, which is read after Informe returns.
                                     Conta.Reporte(Rep)
                                     f.BtnImprimir.PerformClick()
                                 End Sub)
        ' Picks the first combo item whose text starts with "2.5", then runs
        ' MBtnInformes.ContBtnInformes, which opens the form handled above.
        Conta.Informe("2.5")
        Dim Ds As DataSet = Rep(0).DataSource
        Assert.Equal("PAGO IMPRESO", CStr(Ds.Tables("Con12Cpb").Rows(0)("MEMO")).Trim)
        Assert.StartsWith("01-0000001,  I.D.:" & Ide, CStr(Ds.Tables("Con12Cpb").Rows(0)("C12TIP")))
        Assert.Equal(2, Ds.Tables("Con13Det").Rows.Count)
        ' The company name comes from the Con01Cia row inserted by Conta.Entrar.
        Assert.Equal("CIA PRUEBA", Rep(0).Section2.ReportObjects("txNombreCompania").Text)
    End Sub

    <Fact>
    Public Sub Impresion_De_Un_Comprobante_Automatico()
        Automatico()
        Dim Rep As New List(Of Object)
        ' The same print path as the posted voucher, but searched by the fixed id 970001 written
        ' by Automatico.
        Conta.AlAbrir(Of Ch1610)(Sub(f)
                                     f.TxtC16IdeCpb.Text = "970001"
                                     f.BtnBuscar.PerformClick()
                                     Conta.Reporte(Rep)
                                     f.BtnImprimir.PerformClick()
                                 End Sub)
        Conta.Informe("2.6")
        Dim Ds As DataSet = Rep(0).DataSource
        Assert.Equal(2, Ds.Tables("Con17Det").Rows.Count)
        Assert.Equal("CIA PRUEBA", Rep(0).Section2.ReportObjects("txNombreCompania").Text)
    End Sub

    <Fact>
    Public Sub Comprobantes_Actualizados_Se_Buscan_Se_Ven_Y_Se_Imprimen()
        Dim Ide = Conta.Comprobante("VENTA", "1.1.01.01", "D", "80", "410", "H", "80")
        Dim Visto As New List(Of String)
        Dim Rep As New List(Of Object)
        ' BtnVer on the list opens the detail form, so a second handler for CH1205a is registered
        ' before the menu item is picked.
        Conta.AlAbrir(Of CH1206a)(Sub(f)
                                      f.TxtC12IdeCpb.Text = Ide
                                      f.BtnBuscar.PerformClick()
                                      Visto.Add(f.DgCon12.RowCount)
                                      Conta.Clic(f.DgCon12, "BtnVer")
                                      f.Close()
                                  End Sub)
        Conta.AlAbrir(Of CH1205a)(Sub(f)
                                      Visto.Add(f.DGCon13.RowCount & " " & f.LblDeb.Text & " " & f.LblHab.Text)
                                      Conta.Reporte(Rep)
                                      f.BtnPrint.PerformClick()
                                      f.Close()
                                  End Sub)
        Conta.Informe("2.1")
        ' One voucher row in the list, then a detail of two lines whose debit and credit totals
        ' are both 80.
        Assert.Equal({"1", "2 D: 80.00 H: 80.00"}, Visto.ToArray)
        Assert.Equal(2, CType(Rep(0).DataSource, DataSet).Tables("Con13Det").Rows.Count)
    End Sub

    <Fact>
    Public Sub Comprobantes_Automaticos_Se_Listan_Y_Se_Ven()
        Automatico()
        Dim Visto As New List(Of String)
        Conta.AlAbrir(Of CH1606a)(Sub(f)
                                      ' The list opens with no search, so its row count reflects
                                      ' every automatic voucher of the company; here only 970001
                                      ' exists.
                                      Visto.Add(f.DgCon16.RowCount)
                                      Conta.Clic(f.DgCon16, "BtnVer")
                                      f.Close()
                                  End Sub)
        Conta.AlAbrir(Of CH1605a)(Sub(f)
                                      Visto.Add(f.LblCanReg.Text & " " & f.LblDebe.Text & " " & f.LblHaber.Text)
                                      f.Close()
                                  End Sub)
        Conta.Informe("2.3")
        ' Two entries whose debit and credit totals are both 5, as written by Automatico.
        Assert.Equal({"1", "Asientos: 2 5.00 5.00"}, Visto.ToArray)
    End Sub

    <Fact>
    Public Sub Comprobantes_Automaticos_Del_Comprobante_Buscado_Son_Los_De_Su_Ejercicio_Y_Periodo()
        Automatico()
        ' A second automatic voucher in period 11 of the same year; the expected list holds only
        ' 970001, so this row must be left out by the period filter.
        BaseDatos.Sql("INSERT INTO Con16Cpb (C16IdeCpb, C16Cia, C16Ejr, C16Pdo, C16Tip, C16Cpb, C16Feh, C16Cpt, C16Can, C16St2, C16Sys) VALUES (970002, @p0, 2026, 11, 1, 6, '2026-11-05', 'FACTURA 0', 0, 2, 'CLI')", Conta.Cia)
        Dim Visto As String = ""
        Conta.AlAbrir(Of Ch1610)(Sub(f)
                                     f.TxtC16IdeCpb.Text = "970001"
                                     f.BtnBuscar.PerformClick()
                                     ' BtnVerCpbAut opens CH1606a from the searched voucher; that
                                     ' list is read by the next handler.
                                     f.BtnVerCpbAut.PerformClick()
                                     f.Close()
                                 End Sub)
        Conta.AlAbrir(Of CH1606a)(Sub(f)
                                      Visto = String.Join(" ", f.DgCon16.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("C16IdeCpb").Value)))
                                      f.Close()
                                  End Sub)
        Conta.Informe("2.6")
        Assert.Equal("970001", Visto)
    End Sub

    <Fact>
    Public Sub Comprobantes_Fijos_Dice_No_Implementado()
        ' No form is handled for item 2.4; the test only checks the message the menu shows.
        Conta.Informe("2.4")
        Assert.True(Dialogos.Dijo("Proceso no implementado"))
    End Sub
End Class
