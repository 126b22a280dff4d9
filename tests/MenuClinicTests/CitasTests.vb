Imports MenuClinic

''' <summary>Appointments: the start, a new appointment, its status steps, rating, invoicing, payments and payroll export.</summary>
Public Class CitasTests
    Implements IDisposable

    ''' <summary>
    ''' Each test enters the clinic session fresh and cleans up in Dispose.
    ''' </summary>
    Public Sub New()
        Clinica.Entrar()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Clinica.Limpiar()
    End Sub

    <Fact>
    Public Sub Inicio_Firma_Y_Toma_Cia_Agencia_Fecha_Y_Semana()
        ' Opening the menu loads company and branch names, today's date as a yyyy-MM-dd text, and
        ' a week range that must contain today.
        Dim m = Clinica.Menu()
        Assert.Equal("Clinica Demo", m.LblCiaNam.Text)
        Assert.Equal("Sede Principal", m.LblAgeNam.Text)
        Assert.Equal(Today.ToString("yyyy-MM-dd"), SaguComun.ClinDTMem.wg00.G00Hoy)
        Assert.Equal("23.0817.m", BaseDatos.Valor("SELECT G00Version FROM Ges00 WHERE G00Clave = '1'"))
        Assert.StartsWith("Week Nr.: ", m.BtnWeek.Text)
        Assert.True(SaguComun.ClinDTMem.wSemDes <= SaguComun.ClinDTMem.wg00.G00Hoy AndAlso SaguComun.ClinDTMem.wg00.G00Hoy <= SaguComun.ClinDTMem.wSemHas)

        ' Each appointment and payroll screen opens from its menu item
        Dim Abiertas As New List(Of String)
        Dim Abrir = Sub(pItem As ToolStripMenuItem, pTipo As Type)
                        ' AlAbrir takes its form type as a generic argument, but here the type is
                        ' only known at run time. MakeGenericMethod builds AlAbrir(Of pTipo),
                        ' invoked on Nothing because it is Shared, with the lambda cast to
                        ' Action(Of Form).
                        GetType(Dialogos).GetMethod("AlAbrir").MakeGenericMethod(pTipo).Invoke(Nothing, {CType(Sub(f As Form)
                                                                                                                    Abiertas.Add(f.GetType.Name)
                                                                                                                    f.Close()
                                                                                                                End Sub, Action(Of Form))})
                        pItem.PerformClick()
                    End Sub
        ' Item names do not always match their forms; MenuAppVerGe1909c opens Ge1909e. The ordered
        ' list of names proves each item opened its expected form in turn.
        Abrir(m.MenuAppVerGe1906b1, GetType(Ge1906b)) : Abrir(m.MenuAppVerGe1909c, GetType(Ge1909e)) : Abrir(m.MenuAppVerGe1909b, GetType(Ge1909b))
        Abrir(m.MenuAppVerGe1901k2, GetType(Ge1901k2)) : Abrir(m.MenuAppVerGe1906c, GetType(Ge1906c)) : Abrir(m.MenuAppVerGe1906d, GetType(Ge1906d))
        Abrir(m.MenuAppVerGe1906a, GetType(Ge1906a)) : Abrir(m.MenuAppGe1901, GetType(Ge1901)) : Abrir(m.MenuAppGe1908d, GetType(Ge1908d))
        Abrir(m.MenuAppGe1931a, GetType(Ge1931a)) : Abrir(m.MenuAppGe2901a, GetType(Ge2901a)) : Abrir(m.MenuAppGe2902a, GetType(Ge2902a))
        Abrir(m.MenuAppGe2921a, GetType(Ge2921a)) : Abrir(m.MenuAppGe3001a, GetType(Ge3001a))
        Assert.Equal("Ge1906b Ge1909e Ge1909b Ge1901k2 Ge1906c Ge1906d Ge1906a Ge1901 Ge1908d Ge1931a Ge2901a Ge2902a Ge2921a Ge3001a", String.Join(" ", Abiertas))
        ' Accounting entries open with the accounting session MenuContab's start leaves: the last day of the open period
        Dim Fin As Date
        Dialogos.AlAbrir(Of Cc8201a)(Sub(f)
                                         Fin = f.DtpFechaPrc.Value : f.Close()
                                     End Sub)
        m.MenuParCc8201a.PerformClick()
        Dim Pdo = BaseDatos.Leer("SELECT C01Ejr, C01Pdo FROM Con01Cia WHERE C01Cia = 1").Rows(0)
        ' The default cut-off is the last day of the open period: the 1st of year C01Ejr, month
        ' C01Pdo, plus one month minus one day. For example, 2026 and 12 give 2026-12-31.
        Assert.Equal(New Date(CInt(Pdo(0)), CInt(Pdo(1)), 1).AddMonths(1).AddDays(-1), Fin.Date)
        Assert.True(m.Visible)
        m.Close() : m.Dispose()
    End Sub

    <Fact>
    Public Sub Nueva_Cita_Toma_El_Numero_De_Ges00_Y_Graba_Cita_Cliente_Y_Terapeuta()
        ' The counter is read before creating the appointment; the new id must be that value plus
        ' one.
        Dim Antes = CInt(BaseDatos.Valor("SELECT G00App FROM Ges00 WHERE G00Clave = '1'"))
        Dim Ide = Clinica.Cita("2026-03-02")
        Assert.Equal(Antes + 1, Ide)
        ' Fila joins the columns with spaces: attendant, 09:00 start and 10:00 end, general step
        ' 0, one customer and one attendant.
        Assert.Equal(Clinica.Att & " 09:00 10:00 0 1 1", Clinica.Fila("SELECT G19Att, G19Tim1, G19Tim1E, G19StepG, G19CanCus, G19CanAtt FROM Ges19App WHERE G19Ide = @p0", Ide))
        Assert.Equal(1, CInt(BaseDatos.Valor("SELECT Count(*) FROM Ges19Cus WHERE G19Ide = @p0 AND G19Cus = @p1 AND G19Step = 0", Ide, Clinica.Cus)))
        ' The attendant's G19PagoC starts at 0; the payroll export test below expects it to become
        ' 1.
        Assert.Equal(0, CInt(BaseDatos.Valor("SELECT G19PagoC FROM Ges19Att WHERE G19Ide = @p0 AND G19Att = @p1", Ide, Clinica.Att)))
    End Sub

    <Fact>
    Public Sub Servicio_De_Hoy_Cierra_Las_Citas_Hasta_Hoy_Y_Deja_Las_Futuras()
        Dim Vieja = Clinica.Cita("2026-03-02")
        ' One appointment in the past and one three days ahead, so the closing must tell them
        ' apart by date.
        Dim Futura = Clinica.Cita(Today.AddDays(3).ToString("yyyy-MM-dd"))
        Dim wg19 As New ClGes19App
        ' The past and the future appointment go into the same table; only the one up to today is
        ' closed.
        Dim Dt = BaseDatos.Leer("SELECT a.G19Ide, G19Date, G19Min1, G19Tim1E, G19Cus FROM Ges19App a JOIN Ges19Cus b ON a.G19Ide = b.G19Ide WHERE G19Att = @p0", Clinica.Att)
        wg19.PasoFinalCitasEnDt(Dt)
        ' The old appointment is at step 5 in both tables, G19Tim4 takes the 10:00 end time, and
        ' G19Min3 is 60, the minutes from 09:00 to 10:00.
        Assert.Equal("5 5 10:00 60", Clinica.Fila("SELECT G19StepG, G19Step, G19Tim4, G19Min3 FROM Ges19App a JOIN Ges19Cus b ON a.G19Ide = b.G19Ide WHERE a.G19Ide = @p0", Vieja))
        Assert.Equal(0, CInt(BaseDatos.Valor("SELECT G19StepG FROM Ges19App WHERE G19Ide = @p0", Futura)))
    End Sub

    <Fact>
    Public Sub Rate_Cobra_Segun_El_Patron_Y_Factura_Genera_El_Documento()
        ' The pattern: the customer's earlier Office appointment with the same attendant, already rated
        Dim Antes = Clinica.Cita("2026-02-23"), Ide = Clinica.Cita("2026-03-02")
        ' The parameters are @p0 = new appointment, @p1 = customer, @p2 = earlier one. Both are
        ' marked done and Office, and the earlier one gets a 60-minute charge of 80 with its
        ' payment row.
        BaseDatos.Sql("UPDATE Ges19Cus SET G19Step = 5, G19Min2 = 60, G19Min3 = 60 WHERE G19Ide IN (@p0, @p2); UPDATE Ges19App SET G19StepG = 5, G19Tipo = 'Office' WHERE G19Ide IN (@p0, @p2);" &
                      "INSERT INTO Ges22Mon (G22Cia, G22Cod, G22Ide, G22Pag, G22Gru, G22Trn, G22Min, G22Mon, G22Rat, G22Ide11, G22Fac) VALUES (1, @p1, @p2, @p1, 'Therapy', 'T60', 60, 80, 100, -1, -1);" &
                      "INSERT INTO Ges21Mon (G21Cia, G21Cod, G21Ide, G21Mon) VALUES (1, @p1, @p2, 80)", Ide, Clinica.Cus, Antes)
        Dialogos.AlAbrir(Of Ge1931a)(Sub(f)
                                         f.ChkBoxRated.Checked = True : f.BtnRefresh.PerformClick()
                                         f.BtnRateApp.PerformClick()
                                         f.Close()
                                     End Sub)
        ' The call that brings up the screen comes after its handler is registered, so the handler
        ' can rate the appointment and close it.
        Using f As New Ge1931a : f.PrgCG1931aCus(Clinica.Cus) : End Using
        Dim Mon = BaseDatos.Leer("SELECT G22Pag, G22Mon, G22Ide11 FROM Ges22Mon WHERE G22Ide = @p0", Ide)
        ' Exactly one charge row for the new appointment, with a positive amount.
        Assert.Equal(1, Mon.Rows.Count)
        Assert.True(CDec(Mon.Rows(0)("G22Mon")) > 0)

        ' The invoice counter is read before invoicing; the new document must take the next
        ' number.
        Dim Fac0 = CInt(BaseDatos.Valor("SELECT G00Fac FROM Ges00 WHERE G00Clave = '1'"))
        Dialogos.AlAbrir(Of Ge2201a)(Sub(f)
                                         f.ChkBoxInvoice.Checked = True : f.BtnRefresh.PerformClick()
                                         f.BtnInvoApp.PerformClick()
                                         f.Close()
                                     End Sub)
        Using f As New Ge2201a : f.PrgGe2201Cus(Clinica.Cus) : End Using
        ' The document number is the counter plus one, the transaction is 201, and the net equals
        ' the charge. The charge row and the appointment both point back to the document: the
        ' charge by id, the appointment by invoice number.
        Dim Doc = BaseDatos.Leer("SELECT C11Ide, C11Fac, C11Trn, C11Bru, C11Net, C11Sal FROM Clt11a WHERE C11Cus = @p0", Clinica.Cus).Rows(0)
        Assert.Equal(Fac0 + 1, CInt(Doc("C11Fac")))
        Assert.Equal(201, CInt(Doc("C11Trn")))
        Assert.Equal(CDec(Mon.Rows(0)("G22Mon")), CDec(Doc("C11Net")))
        Assert.Equal(CInt(Doc("C11Ide")), CInt(BaseDatos.Valor("SELECT G22Ide11 FROM Ges22Mon WHERE G22Ide = @p0", Ide)))
        Assert.Equal(Fac0 + 1, CInt(BaseDatos.Valor("SELECT G19Fact FROM Ges19Cus WHERE G19Ide = @p0", Ide)))
    End Sub

    <Fact>
    Public Sub Citas_A_Facturar_Ve_Solo_Pendientes_Cuando_Se_Marca()
        ' Two done appointments of the customer, the first one already invoiced
        Dim Facturada = Clinica.Cita("2026-03-02"), Pendiente = Clinica.Cita("2026-03-09")
        ' Both appointments are done. A non-zero G19Fact (7) marks the first one as already
        ' invoiced.
        BaseDatos.Sql("UPDATE Ges19Cus SET G19Step = 5 WHERE G19Ide IN (@p0, @p1); UPDATE Ges19App SET G19StepG = 5 WHERE G19Ide IN (@p0, @p1); UPDATE Ges19Cus SET G19Fact = 7 WHERE G19Ide = @p0", Facturada, Pendiente)
        Dim Vistas As New List(Of String)
        Dialogos.AlAbrir(Of Ge1931b)(Sub(f)
                                         ' Try/Finally closes the screen even when a read inside
                                         ' fails, for example when no row 0 exists, so the call
                                         ' that opened it can return.
                                         Try
                                             f.TxtCodCus.Text = Clinica.Cus : f.DTPHasta.Value = CDate("2026-03-31")
                                             Vistas.Add(f.LblCanReg.Text)
                                             f.ChkPending.Checked = True
                                             ' Without the filter both show ("Selected: 2"). With
                                             ' pending checked only the uninvoiced one stays.
                                             Vistas.Add(f.LblCanReg.Text & " " & f.DgG19.Rows(0).Cells("G19Ide").Value.ToString)
                                         Finally
                                             f.Close()
                                         End Try
                                     End Sub)
        Using f As New Ge1931b : f.PrgCG1931b() : End Using
        Assert.Equal("Selected: 2|Selected: 1 " & Pendiente, String.Join("|", Vistas))
    End Sub

    <Fact>
    Public Sub Rate_De_Una_Cita_Mas_Corta_Que_El_Patron_Cobra_Sus_Minutos()
        ' The pattern: a rated 60-minute Office appointment (80 for 60 minutes); the new one lasted 30
        Dim Antes = Clinica.Cita("2026-02-23"), Ide = Clinica.Cita("2026-03-02", pMin:="30")
        ' The pattern is 60 minutes for 80, and the new appointment lasted 30 minutes.
        BaseDatos.Sql("UPDATE Ges19Cus SET G19Step = 5, G19Min2 = 60, G19Min3 = 60 WHERE G19Ide = @p2; UPDATE Ges19Cus SET G19Step = 5, G19Min2 = 30, G19Min3 = 30 WHERE G19Ide = @p0;" &
                      "UPDATE Ges19App SET G19StepG = 5, G19Tipo = 'Office' WHERE G19Ide IN (@p0, @p2);" &
                      "INSERT INTO Ges22Mon (G22Cia, G22Cod, G22Ide, G22Pag, G22Gru, G22Trn, G22Min, G22Mon, G22Rat, G22Ide11, G22Fac) VALUES (1, @p1, @p2, @p1, 'Therapy', 'T60', 60, 80, 100, -1, -1);" &
                      "INSERT INTO Ges21Mon (G21Cia, G21Cod, G21Ide, G21Mon) VALUES (1, @p1, @p2, 80)", Ide, Clinica.Cus, Antes)
        Dialogos.AlAbrir(Of Ge1931a)(Sub(f)
                                         f.ChkBoxRated.Checked = True : f.BtnRefresh.PerformClick()
                                         f.BtnRateApp.PerformClick()
                                         f.Close()
                                     End Sub)
        Using f As New Ge1931a : f.PrgCG1931aCus(Clinica.Cus) : End Using
        ' Charged by its own minutes: 80 × 30 / 60 = 40.00, with G22Min 30.
        Assert.Equal("30 40.00", Clinica.Fila("SELECT G22Min, G22Mon FROM Ges22Mon WHERE G22Ide = @p0", Ide))
    End Sub

    <Fact>
    Public Sub Exportar_A_Nomina_Graba_Ges29App_Y_Marca_La_Cita_Una_Sola_Vez()
        Dim Ide = Clinica.Cita("2026-03-02")
        ' G19Min2 0 and G19Min3 60, so the export shows which of the two minute columns it takes.
        BaseDatos.Sql("UPDATE Ges19Cus SET G19Step = 5, G19Min2 = 0, G19Min3 = 60 WHERE G19Ide = @p0; UPDATE Ges19App SET G19StepG = 5 WHERE G19Ide = @p0", Ide)
        Dim Msg As New List(Of String)
        Dialogos.AlAbrir(Of Ge2901a)(Sub(f)
                                         f.TxtCodAtt.Text = Clinica.Att
                                         ' A week not ended yet is refused
                                         f.DTPHasta.Value = CDate(SaguComun.ClinDTMem.wg00.G00Hoy) : f.BtnExport.PerformClick() : Msg.Add(f.TxtMsg.Text)
                                         f.DTPHasta.Value = CDate("2026-03-08") : f.BtnRefresh.PerformClick() : Msg.Add(f.BtnExport.Enabled.ToString)
                                         ' After a past week's refresh the export button is
                                         ' enabled. Exporting disables it and leaves no rows
                                         ' selected, which keeps the appointment from being
                                         ' exported again.
                                         f.BtnExport.PerformClick() : Msg.Add(f.BtnExport.Enabled.ToString & " " & f.LblCanReg.Text)
                                         f.Close()
                                     End Sub)
        Using f As New Ge2901a : f.PrgGe2901a1() : End Using
        ' Messages containing "NOT ended" are reduced to that phrase, so only the refusal is
        ' compared, not its full wording.
        Assert.Equal("NOT ended|True|False Selected: 0", String.Join("|", Msg.Select(Function(m) If(m.Contains("NOT ended"), "NOT ended", m.Trim))))
        ' The payroll row takes 60 minutes from G19Min3, not the 0 in G19Min2, and is marked paid.
        ' The attendant row is marked 1, and exactly one payroll row exists.
        Assert.Equal("60 1", Clinica.Fila("SELECT G29Minu2, G29PagoC FROM Ges29App WHERE G29Ide = @p0", Ide))
        Assert.Equal(1, CInt(BaseDatos.Valor("SELECT G19PagoC FROM Ges19Att WHERE G19Ide = @p0", Ide)))
        Assert.Equal(1, CInt(BaseDatos.Valor("SELECT Count(*) FROM Ges29App WHERE G29Ide = @p0", Ide)))
    End Sub
End Class
