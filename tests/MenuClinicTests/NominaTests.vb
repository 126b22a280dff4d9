Imports MenuClinic

''' <summary>Payroll: the week in process paid from its screen, and the rates by attendant.</summary>
Public Class NominaTests
    Implements IDisposable

    ''' <summary>
    ''' Clears the test attendant's rates (Ges30) and weekly summaries (Ges29Res), so the single-row
    ''' reads below cannot pick up rows left by an earlier run.
    ''' </summary>
    Public Sub New()
        Clinica.Entrar()
        BaseDatos.Sql("DELETE FROM Ges30 WHERE G30Att = @p0; DELETE FROM Ges29Res WHERE G29rAtt = @p0", Clinica.Att)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Removes what the tests wrote for the attendant, then leaves the rest of the cleanup to
        ' Clinica.Limpiar.
        BaseDatos.Sql("DELETE FROM Ges30 WHERE G30Att = @p0; DELETE FROM Ges29Res WHERE G29rAtt = @p0", Clinica.Att)
        Clinica.Limpiar()
    End Sub

    <Fact>
    Public Sub Semana_En_Proceso_Paga_Las_Lineas_Exportadas()
        Dim Ide = Clinica.Cita("2026-03-02")
        ' Puts the customer at step 5 with 60 minutes in G19Min3 and the appointment at group step
        ' 5, which is the state handed to the import.
        BaseDatos.Sql("UPDATE Ges19Cus SET G19Step = 5, G19Min3 = 60 WHERE G19Ide = @p0; UPDATE Ges19App SET G19StepG = 5 WHERE G19Ide = @p0", Ide)
        Dim wAtt As New ClGes19Att
        wAtt.Dt19Att = BaseDatos.Leer("SELECT t.G19Ide, G19Cia, t.G19Att, G19Date, G19Tim1, G19Tim1E, G19Min2, G19Min3, G19Cus, G19PagoC FROM Ges19Att t JOIN Ges19App a ON a.G19Ide = t.G19Ide JOIN Ges19Cus c ON c.G19Ide = t.G19Ide WHERE t.G19Ide = @p0", Ide)
        ' The last assertion joins Ges29App on this id, so it relies on this import writing the
        ' appointment's payroll line.
        Call New ClGes29App().ImportarData(wAtt)
        ' The handler is registered first, so when PrgGe2902a1 shows Ge2902a it pays and closes
        ' the screen and the call can return.
        Dialogos.AlAbrir(Of Ge2902a)(Sub(f)
                                         f.BtnPayRoll.PerformClick()
                                         f.Close()
                                     End Sub)
        Using f As New Ge2902a : f.PrgGe2902a1(Clinica.Att, CDate("2026-03-02"), CDate("2026-03-08")) : End Using
        Assert.True(Dialogos.Dijo("definitive payment"))
        ' After paying, both the payroll line's G29PagoC and the attendant row's G19PagoC must
        ' hold 3.
        Assert.Equal("3 3", Clinica.Fila("SELECT G29PagoC, G19PagoC FROM Ges29App p JOIN Ges19Att t ON t.G19Ide = p.G29Ide WHERE p.G29Ide = @p0", Ide))
    End Sub

    <Fact>
    Public Sub Tarifas_Por_Terapeuta_Agrega_Y_No_Repite()
        Dialogos.AlAbrir(Of Ge3001a)(Sub(f)
                                         ' The first Add has a non-numeric rate, and TxtMsg is
                                         ' copied into Dialogos.Mensajes so that Dijo can see the
                                         ' screen's own text. The second Add succeeds and the
                                         ' third is refused.
                                         f.TxtG30Att.Text = Clinica.Att : f.TxtG30Ctto.Text = "W2" : f.TxtG30Mon1.Text = "30" : f.TxtG30Mon2.Text = "abc"
                                         f.BtnAdd.PerformClick()
                                         Dialogos.Mensajes.Add(f.TxtMsg.Text)
                                         f.TxtG30Mon2.Text = "15"
                                         f.BtnAdd.PerformClick()
                                         f.BtnAdd.PerformClick()
                                         Dialogos.Mensajes.Add(f.TxtMsg.Text)
                                         f.Close()
                                     End Sub)
        Using f As New Ge3001a : f.PrgGe3001a() : End Using
        Assert.True(Dialogos.Dijo("The Rate must be Numeric"))
        Assert.True(Dialogos.Dijo("already has Rates"))
        Assert.Equal("W2 30.00 15.00", Clinica.Fila("SELECT G30Ctto, G30Mon1, G30Mon2 FROM Ges30 WHERE G30Att = @p0", Clinica.Att))
    End Sub

    <Fact>
    Public Sub Resumen_Semanal_Valora_Las_Citas_Pagadas_Con_La_Tarifa_Del_Terapeuta()
        Dim Ide = Clinica.Cita("2026-03-02")
        ' Seeds a paid week directly: a customer with 90 minutes, attendant payment 3, a payroll
        ' line of 60 plus 90 minutes, and rate W2 at 30 and 20.
        BaseDatos.Sql("UPDATE Ges19Cus SET G19Step = 5, G19Min3 = 90 WHERE G19Ide = @p0; UPDATE Ges19App SET G19StepG = 5 WHERE G19Ide = @p0; UPDATE Ges19Att SET G19PagoC = 3 WHERE G19Ide = @p0;" &
                      "INSERT INTO Ges29App (G29Ide, G29Cia, G29Att, G29Date, G29Time1, G29Minu1, G29Minu2, G29Time2, G29Texto, G29Cus, G29PagoC) VALUES (@p0, 1, @p1, '2026-03-02', '09:00', 60, 90, '10:30', '', @p2, 3);" &
                      "INSERT INTO Ges30 (G30Cia, G30Att, G30Ctto, G30Mon1, G30Mon2) VALUES (1, @p1, 'W2', 30, 20)", Ide, Clinica.Att, Clinica.Cus)
        Dialogos.AlAbrir(Of Ge2921a)(Sub(f)
                                         ' Year 2026, week 10 is the week whose bounds the
                                         ' assertion reads back as 2026-03-02 to 2026-03-08.
                                         f.TxtYear.Text = "2026" : f.TxtWeek.Text = "10" : f.BtnRefresh.PerformClick()
                                         f.BtnPayRoll.PerformClick()
                                         f.Close()
                                     End Sub)
        ' Worked example: 60 / 60 × 30 = 30.00 and 90 / 60 × 20 = 30.00, so both amounts read
        ' 30.00.
        Using f As New Ge2921a : f.PrgGe2921a() : End Using
        ' 60 minutes at 30 an hour; 90 additional minutes at 20 an hour
        Assert.Equal("2026-03-02 2026-03-08 60 30.00 90 30.00", Clinica.Fila("SELECT G29rIni, G29rFin, G29rMin1, G29rMon1, G29rMin2, G29rMon2 FROM Ges29Res WHERE G29rAtt = @p0", Clinica.Att))
    End Sub
End Class
