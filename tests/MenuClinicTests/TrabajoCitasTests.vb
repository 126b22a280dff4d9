Imports MenuClinic

''' <summary>Work with appointments (copy, modify, status, delete), rating one appointment (Ge2101a),
''' customer goals (Ge1821b) and a new receivables document (Cc1101b), each through its screen.</summary>
Public Class TrabajoCitasTests
    Implements IDisposable

    ''' <summary>
    ''' These are the service code and title number that the tests insert rows under. Limpiar
    ''' deletes every Ges20Trn, Ges18Th1 and Ges18Th2 row that carries them, so no other data may
    ''' use them.
    ''' </summary>
    Const Serv As String = "B2SERV", Tit As Integer = 97

    Public Sub New()
        Clinica.Entrar()
        ' Cleanup runs both before and after each test, so rows from an aborted run do not reach
        ' the next one.
        Limpiar()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Limpiar()
        Clinica.Limpiar()
    End Sub

    Private Sub Limpiar()
        ' Clt11b notes are found through the customer's Clt11a headers, so this statement needs
        ' those headers still present. Ges18Hi3 goals are matched by customer and the title rows
        ' by Tit.
        BaseDatos.Sql("DELETE FROM Ges20Trn WHERE G20Serv = @p0; DELETE FROM Clt11b WHERE C11Ide IN (SELECT C11Ide FROM Clt11a WHERE C11Cus = @p1);" &
                      "DELETE FROM Ges18Hi3 WHERE G18H3Cus = @p1; DELETE FROM Ges18Th1 WHERE G181Ct1 = @p2; DELETE FROM Ges18Th2 WHERE G181Ct1 = @p2", Serv, Clinica.Cus, Tit)
    End Sub

    <Fact>
    Public Sub Copiar_Cita_La_Repite_Una_Semana_Despues_Con_Sus_Clientes_Y_Terapeutas()
        Dim Ide = Clinica.Cita("2026-03-02")
        ' PrgGe1901Repeat opens Ge1901a1, and the handler confirms the copy with BtnIns19.
        Dialogos.AlAbrir(Of Ge1901a1)(Sub(f) f.BtnIns19.PerformClick())
        Call New Ge1901a1().PrgGe1901Repeat(Ide)
        ' The copy is taken to be the attendant's highest G19Ide, because it is the last
        ' appointment created.
        Dim Nueva = CInt(BaseDatos.Valor("SELECT Max(G19Ide) FROM Ges19App WHERE G19Att = @p0", Clinica.Att))
        ' If the assertion fails, it prints every collected message.
        Assert.True(Dialogos.Dijo("Appointment " & Ide & " Repeated. New Id: " & Nueva), String.Join(vbLf, Dialogos.Mensajes))
        ' The copy keeps the same 09:00 to 10:00 and 60 minutes, seven days later: 2026-03-02 + 7
        ' = 2026-03-09.
        Assert.Equal("2026-03-09 09:00 10:00 60", Clinica.Fila("SELECT G19Date, G19Tim1, G19Tim1E, G19Min1 FROM Ges19App WHERE G19Ide = @p0", Nueva))
        Assert.Equal(Clinica.Cus.ToString, Clinica.Fila("SELECT G19Cus FROM Ges19Cus WHERE G19Ide = @p0", Nueva))
    End Sub

    <Fact>
    Public Sub Terapeutas_De_La_Cita_Quitado_Uno_De_La_Tabla_Se_Graban_Los_Demas()
        Dim Ide = Clinica.Cita("2026-03-02")
        ' The appointment's attendants, a second one (the seed's therapist 1) added and then removed
        Dim wAtt As New ClGes19Att With {.G19Ide = Ide}
        wAtt.LeeReg()
        ' Adds attendant 1 at sequence 2 to the in-memory table. EliminarDelDt then runs with
        ' those fields still set and drops that row again.
        wAtt.G19Att = 1 : wAtt.G19AttSeq = 2 : wAtt.AgregarAlDt()
        wAtt.EliminarDelDt()
        ' The appointment's attendants written again from the table
        wAtt.G19Att = 0 : wAtt.EliminarReg()
        ' EliminarReg has run with G19Att 0, and this call writes the table back. The assertions
        ' show that only the original attendant remains, at sequence 1, with a count of 1.
        wAtt.GrabarTodoElDt()
        Assert.Equal(Clinica.Att & " 1", Clinica.Fila("SELECT G19Att, G19AttSeq FROM Ges19Att WHERE G19Ide = @p0", Ide))
        Assert.Equal(1, wAtt.CanAtt)
    End Sub

    <Fact>
    Public Sub Modificar_Cita_Cambia_Hora_Y_Minutos_Pero_No_Quita_El_Unico_Cliente()
        Dim Ide = Clinica.Cita("2026-03-02"), Msg = ""
        Dialogos.AlAbrir(Of Ge1901b)(Sub(f)
                                         ' Tries to delete the only customer row. The refusal text
                                         ' is read from TxtMsg before the fields are changed and
                                         ' saved.
                                         Clinica.Clic(f.DgCus, "BtnDelC", 0)
                                         Msg = f.TxtMsg.Text
                                         f.TxtG19Tim1HH.Text = "10" : f.TxtG19Tim1MM.Text = "30" : f.TxtG19Min1.Text = "45"
                                         f.BtnIns19.PerformClick()
                                         ' The save may already have closed the form, so Close is
                                         ' called only while the form is still visible.
                                         If f.Visible Then f.Close()
                                     End Sub)
        Call New Ge1901b().PrgGe1901b(Ide)
        Assert.Contains("at least one Customer", Msg)
        ' 10:30 + 45 minutes = 11:15, and G19CanCus still being 1 shows that the customer was
        ' kept.
        Assert.Equal("10:30 11:15 45 1", Clinica.Fila("SELECT G19Tim1, G19Tim1E, G19Min1, G19CanCus FROM Ges19App WHERE G19Ide = @p0", Ide))
    End Sub

    <Fact>
    Public Sub Estado_Cerrar_Y_Cancelar_Pasa_Al_Cliente_Y_A_La_Cita()
        Dim Ide = Clinica.Cita("2026-03-02")
        Dialogos.AlAbrir(Of Ge1901b2)(Sub(f)
                                          ' Sets status 5 with 50 minutes. The assertion shows 50
                                          ' copied into both G19Min2 and G19Min3, and the
                                          ' appointment's G19StepG also set to 5.
                                          f.ComboStep.SelectedValue = 5 : f.TxtG19Min2.Text = "50"
                                          f.BtnIns19.PerformClick()
                                      End Sub)
        Call New Ge1901b2().PrgGe1901b2(Ide, Clinica.Cus)
        Assert.Equal("5 50 50 5", Clinica.Fila("SELECT G19Step, G19Min2, G19Min3, G19StepG FROM Ges19Cus b JOIN Ges19App a ON a.G19Ide = b.G19Ide WHERE a.G19Ide = @p0", Ide))
        ' A closed appointment is not marked done again
        Dim wg19 As New ClGes19App With {.G19Ide = Ide}
        ' Reloads the appointment so that PrgMarca_Done sees the step saved above.
        wg19.LeeSinAtt()
        Call New Ge1901b2().PrgMarca_Done(wg19, Ide, Clinica.Cus)
        Assert.True(Dialogos.Dijo("already Closed"))

        Dialogos.AlAbrir(Of Ge1901b2)(Sub(f)
                                          f.ComboStep.SelectedValue = 13
                                          f.BtnIns19.PerformClick()
                                      End Sub)
        Call New Ge1901b2().PrgGe1901b2(Ide, Clinica.Cus)
        ' MarcarCita_Cancelada only moves customers below step 5
        Assert.Equal("5", Clinica.Fila("SELECT G19Step FROM Ges19Cus WHERE G19Ide = @p0", Ide))
    End Sub

    <Fact>
    Public Sub Crear_Facturas_Modifica_La_Cita_Tarifada_Desde_Su_Linea()
        Dim Ide = Clinica.Cita("2026-03-02")
        ' Ties the appointment to the test service, whose transaction Ge2001a then adds, and gives
        ' the customer 60 minutes.
        BaseDatos.Sql("UPDATE Ges19App SET G19Tipo = @p1 WHERE G19Ide = @p0; UPDATE Ges19Cus SET G19Min3 = 60 WHERE G19Ide = @p0", Ide, Serv)
        ' The service's transaction (Ge2001a), then the appointment rated with it (Ge2101a)
        Dialogos.AlAbrir(Of Ge2001a)(Sub(f)
                                         f.TxtG20Grup.Text = "A" : f.TxtG20Serv.Text = Serv : f.TxtG20Tran.Text = "T60" : f.TxtG20MinP.Text = "60" : f.TxtG20Mont.Text = "80"
                                         f.BtnAdd.PerformClick() : f.Close()
                                     End Sub)
        Call New Ge2001a().PrgGe2001a()
        Dialogos.AlAbrir(Of Ge2101a)(Sub(f)
                                         ' Picks the first transaction and saves, which rates the
                                         ' appointment before any invoices are created.
                                         Clinica.Clic(f.DgG20, "G20Tran", 0) : f.BtnGrabar.PerformClick() : f.Close()
                                     End Sub)
        Call New Ge2101a().PrgGe2101aUno(Ide, Clinica.Cus, " ")
        ' Appointments: Rate -> Create Invoices -> Modify on the appointment's line
        Dialogos.AlAbrir(Of Ge1931a)(Sub(f)
                                         ' BtnInvoApp leads to Ge2201a, whose Modify button opens
                                         ' Ge1901b; each handler drives one screen of that chain.
                                         f.BtnInvoApp.PerformClick() : f.Close()
                                     End Sub)
        Dialogos.AlAbrir(Of Ge2201a)(Sub(f)
                                         ' The row is found by G19Ide rather than by position, so
                                         ' other appointments in the list do not change which row
                                         ' is modified.
                                         Clinica.Clic(f.DgG19, "BtnMod", f.DgG19.Rows.Cast(Of DataGridViewRow).First(Function(r) CInt(r.Cells("G19Ide").Value) = Ide).Index)
                                         f.Close()
                                     End Sub)
        Dialogos.AlAbrir(Of Ge1901b)(Sub(f)
                                         f.TxtG19Tim1HH.Text = "10" : f.TxtG19Tim1MM.Text = "30" : f.TxtG19Min1.Text = "45"
                                         f.BtnIns19.PerformClick()
                                         If f.Visible Then f.Close()
                                     End Sub)
        ' PrgCG1931a opens the first screen of the chain. The final times come from the Ge1901b
        ' edit: 10:30 + 45 = 11:15.
        Using f As New Ge1931a : f.PrgCG1931a() : End Using
        Assert.Equal("10:30 11:15 45", Clinica.Fila("SELECT G19Tim1, G19Tim1E, G19Min1 FROM Ges19App WHERE G19Ide = @p0", Ide))
    End Sub

    <Fact>
    Public Sub Eliminar_Cita_Borra_Cita_Clientes_Y_Terapeutas()
        Dim Ide = Clinica.Cita("2026-03-02")
        ' G19Fact is set to 5 before deleting, and the delete still removes the appointment.
        BaseDatos.Sql("UPDATE Ges19Cus SET G19Fact = 5 WHERE G19Ide = @p0", Ide)
        Dialogos.AlAbrir(Of Ge1905a)(Sub(f) f.BtnEliminar.PerformClick())
        Call New Ge1905a().PrgGe1905Eli(Ide)
        ' Adds up the rows left in Ges19App, Ges19Cus and Ges19Att for the id, so any surviving
        ' row makes the result non-zero.
        Assert.Equal(0, CInt(BaseDatos.Valor("SELECT (SELECT Count(*) FROM Ges19App WHERE G19Ide = @p0) + (SELECT Count(*) FROM Ges19Cus WHERE G19Ide = @p0) + (SELECT Count(*) FROM Ges19Att WHERE G19Ide = @p0)", Ide)))
    End Sub

    <Fact>
    Public Sub Tarifa_De_Una_Cita_Calcula_Por_Minutos_Y_Lleva_Total_Y_Porcentajes()
        Dim Ide = Clinica.Cita("2026-03-02"), Vistos = ""
        ' Seeds transaction T60 (60 minutes for 80) directly, along with a 45-minute customer line
        ' at step 5.
        BaseDatos.Sql("UPDATE Ges19App SET G19Tipo = @p1, G19StepG = 5 WHERE G19Ide = @p0; UPDATE Ges19Cus SET G19Step = 5, G19Min3 = 45 WHERE G19Ide = @p0;" &
                      "INSERT INTO Ges20Trn (G20Grup, G20Serv, G20Tran, G20MinP, G20Mont) VALUES ('A', @p1, 'T60', 60, 80)", Ide, Serv)
        Dialogos.AlAbrir(Of Ge2101a)(Sub(f)
                                         Clinica.Clic(f.DgG20, "G20Tran", 0)
                                         ' Choosing T60 fills in 45 minutes and 45 / 60 × 80 =
                                         ' 60.00.
                                         Vistos = f.TxtG22Min.Text & " " & f.TxtG22Mon.Text
                                         f.BtnGrabar.PerformClick()
                                         ' A second share of the same payer for 15 more minutes
                                         f.TxtG22Min.Text = "15" : f.BtnCalcular.PerformClick() : f.BtnGrabar.PerformClick()
                                         ' Recalculating for 15 minutes gives 15 / 60 × 80 =
                                         ' 20.00. After saving, TxtG21Mon holds the payer's total,
                                         ' 60 + 20 = 80.00.
                                         Vistos &= " " & f.TxtG21Mon.Text
                                         f.Close()
                                     End Sub)
        Call New Ge2101a().PrgGe2101aUno(Ide, Clinica.Cus, " ")
        Assert.Equal("45 60.00 80.00", Vistos)
        ' G22Rat is each share's percentage of the 80 total: 20 / 80 = 25% and 60 / 80 = 75%,
        ' listed in order of minutes.
        Assert.Equal("15 20.00 25.0000|45 60.00 75.0000", String.Join("|", BaseDatos.Leer("SELECT G22Min, G22Mon, G22Rat FROM Ges22Mon WHERE G22Ide = @p0 ORDER BY G22Min", Ide).Rows.Cast(Of DataRow).Select(Function(r) r(0) & " " & r(1) & " " & r(2))))
        Assert.Equal(80D, CDec(BaseDatos.Valor("SELECT G21Mon FROM Ges21Mon WHERE G21Ide = @p0 AND G21Cod = @p1", Ide, Clinica.Cus)))

        ' Deleting every share removes the total
        Dialogos.AlAbrir(Of Ge2101a)(Sub(f)
                                         ' Two deletes remove both shares, and with none left the
                                         ' Ges21Mon total row is gone too.
                                         f.BtnEliminar.PerformClick() : f.BtnEliminar.PerformClick()
                                         f.Close()
                                     End Sub)
        Call New Ge2101a().PrgGe2101aUno(Ide, Clinica.Cus, " ")
        Assert.Equal(0, CInt(BaseDatos.Valor("SELECT Count(*) FROM Ges21Mon WHERE G21Ide = @p0", Ide)))
    End Sub

    <Fact>
    Public Sub Tarifa_Con_Minimo_Sobre_100_Paga_La_Parte_De_Los_Minutos()
        Dim Ide = Clinica.Cita("2026-03-02"), Vistos = ""
        BaseDatos.Sql("UPDATE Ges19App SET G19Tipo = @p1 WHERE G19Ide = @p0; UPDATE Ges19Cus SET G19Min3 = 30 WHERE G19Ide = @p0", Ide, Serv)
        ' Minimum 160: the whole 50 pays 60 minutes, so 30 minutes pay half
        Dialogos.AlAbrir(Of Ge2001a)(Sub(f)
                                         f.TxtG20Grup.Text = "A" : f.TxtG20Serv.Text = Serv : f.TxtG20Tran.Text = "T160" : f.TxtG20MinP.Text = "160" : f.TxtG20Mont.Text = "50"
                                         f.BtnAdd.PerformClick() : f.Close()
                                     End Sub)
        Call New Ge2001a().PrgGe2001a()
        ' Worked example: 30 / 60 × 50 = 25, so 60 minutes is the divisor; dividing by 160 would
        ' have given 9.375.
        Dialogos.AlAbrir(Of Ge2101a)(Sub(f)
                                         Clinica.Clic(f.DgG20, "G20Tran", 0)
                                         Vistos = f.TxtG22Min.Text & " " & f.TxtG22Mon.Text
                                         f.Close()
                                     End Sub)
        Call New Ge2101a().PrgGe2101aUno(Ide, Clinica.Cus, " ")
        Assert.Equal("30 25", Vistos)
    End Sub

    <Fact>
    Public Sub Nuevo_Documento_Toma_Numeros_De_Ges00_Signo_De_La_Transaccion_Y_Notas()
        ' Both Ges00 counters are read before saving, and the new document must take each of them
        ' plus one.
        Dim Cxc = CInt(BaseDatos.Valor("SELECT G00Cxc FROM Ges00 WHERE G00Clave = '1'"))
        Dim Fac = CInt(BaseDatos.Valor("SELECT G00Fac FROM Ges00 WHERE G00Clave = '1'")), Msg = ""
        Dialogos.AlAbrir(Of Cc1101b)(Sub(f)
                                         ' An unknown payer code is tried first, and the refusal
                                         ' is read from TxtMsg before valid values are entered.
                                         f.TxtC11Clt.Text = "9999999" : f.TxtC11Bru.Text = "100"
                                         f.BtnGrabar.PerformClick()
                                         Msg = f.TxtMsg.Text
                                         f.TxtC11Clt.Text = Clinica.Cus : f.TxtC11IVAp.Text = "7" : f.TxtC11Tex.Text = "Sesion extra"
                                         f.BtnGrabar.PerformClick()
                                         f.Close()
                                     End Sub)
        ' Called with type 2, which the assertions show leads to transaction 201.
        Call New Cc1101b().PrgCc1101New(2)
        Assert.Equal("The Payer Code Does Not Exist.", Msg)
        ' 100 gross with 7% tax gives 7.00 tax and 107.00 net, and the whole 107.00 becomes the
        ' balance.
        Assert.Equal($"{Cxc + 1} {Fac + 1} 201 {Clinica.Cus} 100.00 7.00 107.00 107.00",
                     Clinica.Fila("SELECT C11Ide, C11Fac, C11Trn, C11Clt, C11Bru, C11IVA, C11Net, C11Sal FROM Clt11a WHERE C11Cus = @p0", Clinica.Cus))
        ' StartsWith checks only the typed beginning of the stored text.
        Assert.StartsWith("Sesion extra", CStr(BaseDatos.Valor("SELECT C11Tex FROM Clt11b WHERE C11Ide = @p0", Cxc + 1)))

        ' A credit note (sign "-") lowers the balance whatever sign is typed
        Dialogos.AlAbrir(Of Cc1101b)(Sub(f)
                                         ' Gross 40 is typed as a positive number. Under type 4
                                         ' the document is transaction 401, its net comes out as
                                         ' -40.00, and it takes number Cxc + 2.
                                         f.TxtC11Clt.Text = Clinica.Cus : f.TxtC11Bru.Text = "40"
                                         f.BtnGrabar.PerformClick()
                                         f.Close()
                                     End Sub)
        Call New Cc1101b().PrgCc1101New(4)
        Assert.Equal("401 -40.00", Clinica.Fila("SELECT C11Trn, C11Net FROM Clt11a WHERE C11Ide = @p0", Cxc + 2))
    End Sub

    <Fact>
    Public Sub Objetivos_Del_Cliente_Toma_El_Titulo_Escribe_El_Objetivo_Y_Se_Selecciona()
        ' Title 97 gets two first-level rows (Ct2 0 and 1) and one second-level row under Ct2 1
        ' with Ct3 1.
        BaseDatos.Sql("INSERT INTO Ges18Th1 (G181Ct1, G181Ct2, G181Tex) VALUES (@p0, 0, 'Lenguaje'), (@p0, 1, 'Expresion oral');" &
                      "INSERT INTO Ges18Th2 (G181Ct1, G181Ct2, G182Ct3, G182Tex) VALUES (@p0, 1, 1, 'Nombrar objetos')", Tit)
        Dialogos.AlAbrir(Of Ge1821b)(Sub(f)
                                         ' Clicks BtnAdd, then the first goal row, then BtnGoal.
                                         ' The Ge1806a and Ge1821c handlers below answer the
                                         ' screens these open.
                                         f.BtnAdd.PerformClick()
                                         Clinica.Clic(f.DgG18H3, "G18H3Tex", 0)
                                         f.BtnGoal.PerformClick()
                                         f.Close()
                                     End Sub)
        Dialogos.AlAbrir(Of Ge1806a)(Sub(f)
                                         ' The row is matched on G182Ct3 = 1, which is the only
                                         ' second-level row seeded.
                                         Dim Fila = f.DgGes18.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("G182Ct3").Value.ToString.Trim = "1").Index
                                         Clinica.Clic(f.DgGes18, "BtnSel", Fila)
                                     End Sub)
        Dialogos.AlAbrir(Of Ge1821c)(Sub(f)
                                         f.TxtG18H3Tex.Text = "Nombrar 10 objetos"
                                         f.BtnMod.PerformClick()
                                     End Sub)
        ' This call starts the whole add flow, and the screens above are driven as it opens them.
        Call New Ge1821b().CliGe1821b_Add_Mod(Clinica.Cus)
        ' The title row takes Ct3 0 and its Ges18Th1 text. The goal takes Ct3 1 and the text typed
        ' in Ge1821c, not the seeded one.
        Assert.Equal("0 Expresion oral|1 Nombrar 10 objetos", String.Join("|", BaseDatos.Leer("SELECT G18H3Ct3, G18H3Tex FROM Ges18Hi3 WHERE G18H3Cus = @p0 AND G18H3Ct1 = @p1 ORDER BY G18H3Ct3", Clinica.Cus, Tit).Rows.Cast(Of DataRow).Select(Function(r) r(0) & " " & r(1))))

        ' Selecting lists only the goals (L3 > 0) and returns the chosen one
        Dim Sel As New Ge1821b, Filas = 0
        Dialogos.AlAbrir(Of Ge1821b)(Sub(f)
                                         Filas = f.DgG18H3.RowCount
                                         f.BtnSel.PerformClick()
                                     End Sub)
        ' RetornoGe1821b is read from Sel, the instance that ran the selection, after the handler
        ' clicks BtnSel.
        Sel.CliGe1821b_Seleccionar_Goal(Clinica.Cus)
        ' Only one row is offered: the goal, not the title row.
        Assert.Equal(1, Filas)
        ' The returned goal carries title 97, Ct2 1, Ct3 1 and the edited text.
        Assert.Equal("97 1 1 Nombrar 10 objetos", $"{Sel.RetornoGe1821b.G18H3Ct1} {Sel.RetornoGe1821b.G18H3Ct2} {Sel.RetornoGe1821b.G18H3Ct3} {Sel.RetornoGe1821b.G18H3Tex}")
    End Sub

    <Fact>
    Public Sub Trabajar_Con_Citas_Lista_Y_Crea_Una_Nueva_Para_El_Terapeuta_Y_Cliente_Elegidos()
        ' There is one appointment on the day, so the list starts with one row.
        Clinica.Cita("2026-03-02")
        Dim Antes = 0, Despues = 0
        Dialogos.AlAbrir(Of Ge1901)(Sub(f)
                                        Antes = f.DgG19.RowCount
                                        f.TxtCodCus.Text = Clinica.Cus
                                        ' BtnNewApp opens Ge1901a for the typed customer, and
                                        ' Refresh then shows the second appointment.
                                        f.BtnNewApp.PerformClick()
                                        f.BtnRefresh.PerformClick()
                                        Despues = f.DgG19.RowCount
                                        f.Close()
                                    End Sub)
        Dialogos.AlAbrir(Of Ge1901a)(Sub(f)
                                         ' Books 11:30 for 45 minutes, which the assertion below
                                         ' expects to end at 12:15.
                                         f.TxtG19Tim1HH.Text = "11" : f.TxtG19Tim1MM.Text = "30" : f.TxtG19Min1.Text = "45"
                                         f.BtnIns19.PerformClick()
                                         If f.Visible Then f.Close()
                                     End Sub)
        ' Lists the attendant's appointments for 2026-03-02 only.
        Using f As New Ge1901 : f.PrgGe1901b(Clinica.Att, "2026-03-02", "2026-03-02") : End Using
        Assert.Equal("1 2", Antes & " " & Despues)
        Assert.Equal(Clinica.Cus & " 11:30 12:15", Clinica.Fila("SELECT G19Cus, G19Tim1, G19Tim1E FROM Ges19App a JOIN Ges19Cus b ON b.G19Ide = a.G19Ide WHERE G19Att = @p0 AND G19Tim1 = '11:30'", Clinica.Att))
    End Sub
End Class
