Imports MenuCont

''' <summary>The start from MenuContab, voucher entry with its numbering and posting, and the period close.</summary>
Public Class InicioYComprobantesTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of the class for each Fact, so every test starts from the
    ''' session Conta.Entrar sets up and Dispose runs Conta.Limpiar after it.
    ''' </summary>
    Public Sub New()
        Conta.Entrar()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Conta.Limpiar()
    End Sub

    <Fact>
    Public Sub Inicio_Firma_Y_Se_Cierra_Por_La_Licencia()
        ' Clearing ConDTMem before signing in lets the last assertions show that MenuContab
        ' stopped on the licence message without loading any accounting table.
        SaguComun.ConDTMem = Nothing
        Sesion.Firmar()
        Dim m As New MenuContab
        m.Show()
        ' The collected dialog messages are the failure text, so a different message shows what
        ' was actually said.
        Assert.True(Dialogos.Dijo("Su Licencia Expiro el: " & vbCrLf), String.Join(" | ", Dialogos.Mensajes))
        ' Either way the form counts as closed: disposed, or still alive but hidden.
        Assert.True(m.IsDisposed OrElse Not m.Visible)
        ' The signed-in session stays (connection and user); no accounting table is loaded.
        Assert.Equal("ADMIN", SaguComun.SegSagu.Wp03a.P03aUser.Trim)
        Assert.Equal("CON", SaguComun.Conex.parSistema)
        Assert.Null(SaguComun.ConDTMem)
        m.Dispose()
    End Sub

    <Fact>
    Public Sub Tras_La_Firma_Carga_Compania_Y_Periodo_Y_Abre_Los_Submenus()
        ' Behind the licence check, the tables as MenuContab's start loads them after it.
        SaguComun.ConDTMem = New LanmedexDt
        ' The tables are loaded by hand in the order the start uses after the licence check: basic
        ' load first, then the dates from the last close. Cambio_de_Fecha then builds the period
        ' label from them.
        SaguComun.ConDTMem.Carga_Basica()
        SaguComun.ConDTMem.wCon01c.CargarFecha_Por_Cierre()
        Dim m As New MenuContab
        m.Cambio_de_Fecha()
        Assert.Equal("1 - EMPRESA DEMO", SaguComun.ConDTMem.wCon01c.C01Cia & " - " & SaguComun.ConDTMem.wCon01c.C01Nom.Trim)
        ' StartsWith, because the assertion does not fix what follows the "Hasta" date in the
        ' label.
        Assert.StartsWith("Ejercicio: 2026   Periodo: 12   Desde: 2026-12-01  Hasta: 2026-12-31", m.LblPeriodo.Text)
        Assert.Equal(Today.ToString("yyyy-MM-dd"), SaguComun.ConDTMem.wCon00a.C00Hoy)
        m.Dispose()
        ' Each sub-menu opens as MenuContab's buttons open it
        Dim Abiertos As New List(Of String)
        ' One handler is registered for each of the five sub-menus before any is opened. Each
        ' handler records the form's Name and closes it at once.
        For i As Integer = 1 To 5
            Conta.AlAbrir(Of Form)(Sub(f)
                                       Abiertos.Add(f.Name)
                                       f.Close()
                                   End Sub)
        Next
        Dim Sw1 As New MBtnParametros : Sw1.ContBtnParametros()
        Dim Sw2 As New MBtnBuscar : Sw2.ContBtnBuscar()
        Dim Sw3 As New MBtnProcesos : Sw3.ContBtnProcesos()
        Dim Sw4 As New MBtnInformes : Sw4.ContBtnInformes()
        Dim Sw5 As New MBtnData : Sw5.ContBtnData()
        ' The names must appear in the same order as the five Cont… calls above.
        Assert.Equal({"MBtnParametros", "MBtnBuscar", "MBtnProcesos", "MBtnInformes", "MBtnData"}, Abiertos.ToArray)
    End Sub

    <Fact>
    Public Sub Comprobante_Cuadrado_Se_Numera_Y_Se_Mayoriza()
        ' The last voucher id is read from Con00 before posting, so the id of the new voucher must
        ' be greater than this value.
        Dim Ide0 = CInt(BaseDatos.Valor("SELECT C00IdeCpb FROM Con00 WHERE C00Ide = '1'"))
        Dim Ide = Conta.Comprobante("PAGO DE PRUEBA", "1.1.01.01", "D", "150.25", "310", "H", "150.25")
        Assert.True(Ide > Ide0)
        ' The first voucher of type 1 in the period gets number 1. The assertion expects status 1
        ' and 2 lines.
        Assert.Equal("1 1 1 2", Conta.Fila("SELECT C14St1, C14Tip, C14Cpb, C14Can FROM Con14Cpb WHERE C14IdeCpb = @p0", Ide))
        Assert.Equal("1 150.25 2026 12", Conta.Fila("SELECT C12St1, C12Mon, C12Ejr, C12Pdo FROM Con12Cpb WHERE C12IdeCpb = @p0", Ide))
        Assert.Equal(2, CInt(BaseDatos.Valor("SELECT Count(*) FROM Con13Det WHERE C13IdeCpb = @p0", Ide)))
        ' The balance table holds the debit on 1101010000000 and the credit on 3101000000000 for
        ' 2026/12.
        Assert.Equal("150.25 0.00", Conta.Fila("SELECT Sum(C11Deb), Sum(C11Hab) FROM Con11Sal WHERE C11Cia = @p0 AND C11CtaL = '1101010000000' AND C11Ejr = 2026 AND C11Pdo = 12", Conta.Cia))
        Assert.Equal("0.00 150.25", Conta.Fila("SELECT Sum(C11Deb), Sum(C11Hab) FROM Con11Sal WHERE C11Cia = @p0 AND C11CtaL = '3101000000000' AND C11Ejr = 2026 AND C11Pdo = 12", Conta.Cia))
        ' The next voucher of the type and period takes the next number
        Dim Ide2 = Conta.Comprobante("PAGO DE PRUEBA", "510", "D", "10", "1.1.01.01", "H", "10")
        Assert.Equal(2, CInt(BaseDatos.Valor("SELECT C14Cpb FROM Con14Cpb WHERE C14IdeCpb = @p0", Ide2)))
        Assert.Equal("140.25", Conta.Fila("SELECT Sum(C11Deb - C11Hab) FROM Con11Sal WHERE C11Cia = @p0 AND C11CtaL = '1101010000000'", Conta.Cia))
    End Sub

    <Fact>
    Public Sub Mayorizar_Totaliza_Cada_Nivel_De_Cuenta_Sin_Avisos()
        ' Debit and credit under the same new parents, then two equal debits of sibling accounts
        Conta.Comprobante("TRASPASO", "1.1.01.01", "D", "100", "1.1.01.02", "H", "100")
        ' Worked totals: 1101010000000 gets 100 + 20 = 120 debit, and 1101020000000 gets 20 debit
        ' and 100 credit. Their parent 1101000000000 and every level above it carry 140/100. The
        ' 40 credit on 3.1.01 rolls up to 3100000000000 and 3000000000000.
        Conta.Comprobante("APORTE", "1.1.01.01", "D", "20", "1.1.01.02", "D", "20", "3.1.01", "H", "40")
        ' No dialog may mention Con11Tot. The message list is shown if one does.
        Assert.False(Dialogos.Mensajes.Any(Function(m) m.Contains("Con11Tot")), String.Join(" | ", Dialogos.Mensajes))
        Dim Tot = BaseDatos.Leer("SELECT C1TCtaL, C1TDeb, C1THab FROM Con11Tot WHERE C1TCia = @p0 AND C1TEjr = 2026 AND C1TPdo = 12 ORDER BY C1TCtaL", Conta.Cia)
        Assert.Equal("1000000000000 140.00 100.00|1100000000000 140.00 100.00|1101000000000 140.00 100.00|1101010000000 120.00 0.00|1101020000000 20.00 100.00|" &
                     "3000000000000 0.00 40.00|3100000000000 0.00 40.00|3101000000000 0.00 40.00",
                     String.Join("|", Tot.Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r.ItemArray))))
    End Sub

    <Fact>
    Public Sub Comprobante_De_Un_Periodo_Cerrado_Se_Rechaza()
        ' Msg is filled inside the handler, which runs when Ch1401a opens. It is read after
        ' ConCh1401a14 returns.
        Dim Msg As String = ""
        ' The voucher is dated 2026-11-10, which falls in period 11, already closed while the
        ' company sits at 2026-12. BtnLineas must refuse it, and LblMsg is read before the form
        ' closes.
        Conta.AlAbrir(Of Ch1401a)(Sub(f)
                                      f.TxtC14Tip.Text = "1"
                                      f.DtpC14Feh.Value = New Date(2026, 11, 10)
                                      f.TxtC07Nom.Text = "ATRASADO"
                                      f.BtnLineas.PerformClick()
                                      Msg = f.LblMsg.Text
                                      f.Close()
                                  End Sub)
        Dim Frm As New Ch1401a
        ' The form is opened through ConCh1401a14 with a new header for the session company and an
        ' empty concept.
        Frm.ConCh1401a14(New clCon14 With {.C14Cia = Conta.Cia, .C14Sys = "CON", .C14St2 = 1, .C07Nom = ""})
        Assert.Equal("El Periodo 2026-11 ya esta CERRADO", Msg)
        ' Nothing at all may be saved for the company after the rejection.
        Assert.Equal(0, CInt(BaseDatos.Valor("SELECT Count(*) FROM Con14Cpb WHERE C14Cia = @p0", Conta.Cia)))
    End Sub

    <Fact>
    Public Sub Comprobante_Descuadrado_Queda_En_Proceso_Sin_Mayorizar()
        ' With No as the dialog reply, the unbalanced voucher (100 debit against 90 credit) is
        ' left with status 4. It gets no Con12Cpb header and no balance rows in Con11Sal.
        Dialogos.Iniciar(DialogResult.No)
        Dim Ide = Conta.Comprobante("DESCUADRE", "1.1.01.01", "D", "100", "310", "H", "90")
        Assert.True(Dialogos.Dijo("Descuadrado"))
        Assert.Equal("4", Conta.Fila("SELECT C14St1 FROM Con14Cpb WHERE C14IdeCpb = @p0", Ide))
        Assert.Equal(0, CInt(BaseDatos.Valor("SELECT Count(*) FROM Con12Cpb WHERE C12IdeCpb = @p0", Ide)))
        Assert.Equal(0, CInt(BaseDatos.Valor("SELECT Count(*) FROM Con11Sal WHERE C11Cia = @p0", Conta.Cia)))
    End Sub
    <Fact>
    Public Sub Cierre_De_Periodo_Con_Cambio_De_Ejercicio_Arrastra_Saldos_De_Balance()
        ' This puts the company back at 2025 period 12 with three balances. Asset 1101010000000
        ' has 100/30, equity 3100000000000 has 0/100, and result account 5100000000000 has 30/0.
        BaseDatos.Sql("UPDATE Con01Cia SET C01Ejr = 2025 WHERE C01Cia = @p0;" &
                      "INSERT INTO Con02EyP (C02Cia, C02Ejr, C02Pdo, C02FehD, C02FehH) VALUES (@p0, 2025, 12, '2025-12-01', '2025-12-31');" &
                      "INSERT INTO Con11Sal (C11Cia, C11Ct1, C11Ct2, C11Ct3, C11Ct4, C11CtaL, C11AuxL, C11CdcL, C11Ejr, C11Pdo, C11Deb, C11Hab) VALUES " &
                      "(@p0, 1, 1, 1, 1, '1101010000000', ' ', ' ', 2025, 12, 100, 30), (@p0, 3, 1, 0, 0, '3100000000000', ' ', ' ', 2025, 12, 0, 100)," &
                      "(@p0, 5, 1, 0, 0, '5100000000000', ' ', ' ', 2025, 12, 30, 0)", Conta.Cia)
        ' The session is reloaded without clearing, so it picks up the 2025 period just written.
        Conta.Entrar_Sin_Limpiar()
        Dim Err As String = ""
        ' Any exception from the close is caught inside the handler and kept in Err. It is then
        ' asserted empty, with its text as the failure message.
        Conta.AlAbrir(Of Ch1403)(Sub(f)
                                        Try
                                            f.BtnFinPdo.PerformClick()
                                        Catch ex As Exception
                                            Err = ex.ToString
                                        End Try
                                        f.Close()
                                    End Sub)
        Dim Frm As New Ch1403
        Frm.ContCh1403()
        Assert.True(Err = "", Err)
        ' Closing period 12 must ask about the year close.
        Assert.True(Dialogos.Dijo("Y el Cierre de Ejercicio ?"))
        ' After 2025-12 the company moves to 2026 period 1. The MenuContab default instance's
        ' label must show the new period.
        Assert.Equal("2026 1", Conta.Fila("SELECT C01Ejr, C01Pdo FROM Con01Cia WHERE C01Cia = @p0", Conta.Cia))
        Assert.Equal("Ejercicio: 2026   Periodo: 1   Desde: 2026-01-01  Hasta: 2026-01-31", MenuCont.My.MyProject.Forms.MenuContab.LblPeriodo.Text)
        ' Balance-sheet accounts are carried unchanged into period 0 of 2026, so 100/30 and 0/100
        ' appear there. The class 5 account gets no row in 2026.
        Assert.Equal("100.00 30.00", Conta.Fila("SELECT C11Deb, C11Hab FROM Con11Sal WHERE C11Cia = @p0 AND C11Ejr = 2026 AND C11Pdo = 0 AND C11CtaL = '1101010000000'", Conta.Cia))
        Assert.Equal("0.00 100.00", Conta.Fila("SELECT C11Deb, C11Hab FROM Con11Sal WHERE C11Cia = @p0 AND C11Ejr = 2026 AND C11Pdo = 0 AND C11CtaL = '3100000000000'", Conta.Cia))
        Assert.Equal(0, CInt(BaseDatos.Valor("SELECT Count(*) FROM Con11Sal WHERE C11Cia = @p0 AND C11Ejr = 2026 AND C11Ct1 = 5", Conta.Cia)))
    End Sub

    <Fact>
    Public Sub Cierre_De_Periodo_Rechaza_Periodo_Que_Aun_No_Empieza()
        ' The company is at 2026-12, so the next period would start on 2027-01-01. The expected
        ' message says that date is later than today, and the company must stay at 2026 12.
        Conta.AlAbrir(Of Ch1403)(Sub(f)
                                        f.BtnFinPdo.PerformClick()
                                        f.Close()
                                    End Sub)
        Dim Frm As New Ch1403
        Frm.ContCh1403()
        Assert.Equal("Fecha de Inicio del Nuevo Periodo (2027-01-01) es SUPERIOR al dia de HOY", Frm.LblMsg.Text)
        Assert.Equal("2026 12", Conta.Fila("SELECT C01Ejr, C01Pdo FROM Con01Cia WHERE C01Cia = @p0", Conta.Cia))
    End Sub

    <Fact>
    Public Sub Cierre_Ver_Fechas_De_Un_Periodo_Cerrado_Se_Rechaza()
        Dim Err As String = ""
        Dim Msg As String = ""
        Conta.AlAbrir(Of CH0206a)(Sub(f)
                                      ' The handler picks the row for 2026/11, a closed period, in
                                      ' the periods grid and clicks its BtnSel cell.
                                      Dim Fi = f.DG_Con02.Rows.Cast(Of DataGridViewRow).First(Function(r) CInt(r.Cells("C02Ejr").Value) = 2026 AndAlso CInt(r.Cells("C02Pdo").Value) = 11).Index
                                      Conta.Clic(f.DG_Con02, "BtnSel", Fi)
                                  End Sub)
        Conta.AlAbrir(Of Ch1403)(Sub(f)
                                        Try
                                            f.BtnVerFechas.PerformClick()
                                        Catch ex As Exception
                                            Err = ex.ToString
                                        End Try
                                        ' Msg combines the label with the process date, which must
                                        ' stay at today after the rejection.
                                        Msg = f.LblMsg.Text & " " & f.DtpFechaPrc.Value.ToString("yyyy-MM-dd")
                                        f.Close()
                                    End Sub)
        Dim Frm As New Ch1403
        Frm.ContCh1403()
        Assert.True(Err = "", Err)
        Assert.Equal("Fecha Errada. Periodo Cerrado " & Today.ToString("yyyy-MM-dd"), Msg)
    End Sub

    <Fact>
    Public Sub Comprobante_Automatico_Se_Elimina_Con_Sus_Lineas()
        ' This is an automatic voucher 970001 with concept FACTURA 1 and two lines of 5 each, one
        ' D and one H.
        BaseDatos.Sql("INSERT INTO Con16Cpb (C16IdeCpb, C16Cia, C16Ejr, C16Pdo, C16Tip, C16Feh, C16Cpt, C16Can, C16Sys) VALUES (970001, @p0, 2026, 12, 1, '2026-12-05', 'FACTURA 1', 2, 'CLI');" &
                      "INSERT INTO Con17Det (C17IdeCpb, C17IdeMov, C17Cia, C17Ejr, C17Pdo, C17CtaL, C17DoH, C17Mon) VALUES (970001, 970001, @p0, 2026, 12, '1101010000000', 'D', 5), (970001, 970002, @p0, 2026, 12, '4100000000000', 'H', 5)", Conta.Cia)
        Dim Visto As String = ""
        Conta.AlAbrir(Of Ch1601)(Sub(f)
                                     ' Row count and concept are captured before BtnDel removes
                                     ' the row.
                                     Visto = f.DgCon16.RowCount & " " & CStr(f.DgCon16.Rows(0).Cells("C16Cpt").Value).Trim
                                     Conta.Clic(f.DgCon16, "BtnDel")
                                     f.Close()
                                 End Sub)
        Dim Frm As New Ch1601
        Frm.ContCh1601()
        Assert.Equal("1 FACTURA 1", Visto)
        ' The confirmation names the id and the 2 lines to be deleted.
        Assert.True(Dialogos.Dijo("ELIMINAR el Comprobante Automatico I.D.: 970001 y sus 2 lineas"))
        ' Both counts are added, so zero means the header and its lines are gone together.
        Assert.Equal(0, CInt(BaseDatos.Valor("SELECT Count(*) FROM Con17Det WHERE C17IdeCpb = 970001")) + CInt(BaseDatos.Valor("SELECT Count(*) FROM Con16Cpb WHERE C16IdeCpb = 970001")))
    End Sub
End Class
