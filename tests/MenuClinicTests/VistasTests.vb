Imports MenuClinic

''' <summary>Appointment views: by attendant (time off, print), by customer, by customer/attendant,
''' and by id, each through its screen.</summary>
Public Class VistasTests
    Implements IDisposable

    ''' <summary>
    ''' The day on which the tests book and query their appointments.
    ''' </summary>
    Const Dia As String = "2026-03-02"

    Public Sub New()
        Clinica.Entrar()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Clinica.Limpiar()
    End Sub

    <Fact>
    Public Sub Por_Terapeuta_Lista_Citas_Y_Tiempo_Libre_E_Imprime()
        Dim Ide = Clinica.Cita(Dia)
        ' Adds a 13:00 to 14:00 block for the attendant on the same day, with G19Ide 0 and one
        ' attendant.
        BaseDatos.Sql("INSERT INTO Ges19Blk (G19Ide, G19Cia, G19Att, G19Date, G19Tim1, G19Min1, G19Tim1E, G19StepG, G19Tex0G, G19Tex1, G19Tipo, G19Lugar, G19CanCus, G19CanAtt) VALUES (0, 1, @p0, @p1, '13:00', 60, '14:00', 0, 'Almuerzo', '', '', '', 0, 1)", Clinica.Att, Dia)
        ' The value returned here is what Clinica.Correo reads the sent mail from below.
        Dim Dir = Clinica.Buzon(Clinica.Att)
        Dim Filas = "", Informe As Object = Nothing
        ' The print options dialog is accepted by finding BtnAceptar anywhere in its control tree.
        Dialogos.AlAbrir(Of HsUtil.OpcionesImpresion)(Sub(f) CType(f.Controls.Find("BtnAceptar", True)(0), Button).PerformClick())
        Dialogos.AlAbrir(Of HsUtil.ImpresionPantalla)(Sub(f)
                                                          ' Keeps the report source so that its type can be
                                                          ' checked after the screens close.
                                                          Informe = f.CRViewer.ReportSource
                                                          f.Close()
                                                      End Sub)
        Dialogos.AlAbrir(Of Ge1906b)(Sub(f)
                                         ' Captures each row's start time and customer name before
                                         ' mailing and printing.
                                         Filas = String.Join("|", f.DgG19.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("G19Tim1").Value.ToString.Trim & " " & r.Cells("G11NamCus").Value.ToString.Trim))
                                         f.BtnMail.PerformClick()
                                         f.BtnPrint.PerformClick()
                                         f.Close()
                                     End Sub)
        ' PrgCG1906b_Uno is given the attendant and the week 2026-03-02 to 2026-03-08.
        Using f As New Ge1906b : f.PrgCG1906b_Uno(Clinica.Att, Dia, "2026-03-08") : End Using
        ' The block appears as a second row, with N/A in place of a customer name.
        Assert.Equal("09:00 Cliente Prueba|13:00 N/A", Filas)
        Assert.IsType(Of Ge1906bCR)(Informe)
        ' No failure message may have been collected while the mail was sent.
        Assert.False(Dialogos.Dijo("No se pudo enviar"), String.Join(vbLf, Dialogos.Mensajes))
        Dim Correo = Clinica.Correo(Dir)
        Assert.Contains("Subject: Appointments Information to: Terapeuta Prueba", Correo)
        Assert.Contains("09:00", Correo) : Assert.Contains("Cliente Prueba", Correo)
    End Sub

    <Fact>
    Public Sub Por_Cliente_Lista_Sus_Citas()
        ' Books two appointments one week apart for the same customer.
        Clinica.Cita(Dia) : Clinica.Cita("2026-03-09")
        Dim Dir = Clinica.Buzon(Clinica.Cus)
        Dim Filas = 0
        Dialogos.AlAbrir(Of Ge1906c)(Sub(f)
                                         Filas = f.DgG19.RowCount
                                         f.BtnMail.PerformClick()
                                         f.Close()
                                     End Sub)
        Using f As New Ge1906c : f.PrgCG1906cCus(Clinica.Cus) : End Using
        ' Both appointments are listed, and the mail names the later date and the attendant.
        Assert.Equal(2, Filas)
        Dim Correo = Clinica.Correo(Dir)
        Assert.Contains("Subject: Appointments Information to: Cliente Prueba", Correo)
        Assert.Contains("2026-03-09", Correo) : Assert.Contains("Terapeuta Prueba", Correo)
    End Sub

    <Fact>
    Public Sub Por_Cliente_Y_Terapeuta_Y_Por_Numero()
        Dim Ide = Clinica.Cita(Dia), Otra = Clinica.Cita("2026-03-09")
        Dim PorCus = 0, PorIde = 0
        Dialogos.AlAbrir(Of Ge1906d)(Sub(f)
                                         f.TxtCodAtt.Text = Clinica.Att : f.TxtCodCus.Text = Clinica.Cus
                                         ' The range 2026-03-02 to 2026-03-31 covers both
                                         ' appointments, so the attendant and customer filter
                                         ' shows 2 rows.
                                         f.DTPDesde.Value = CDate(Dia) : f.DTPHasta.Value = CDate("2026-03-31")
                                         f.BtnRefresh.PerformClick()
                                         PorCus = f.DgG19.RowCount
                                         f.Close()
                                     End Sub)
        ' Ge1906d is opened with no arguments, so its filters come only from the handler.
        Using f As New Ge1906d : f.PrgCG1906d() : End Using
        Dialogos.AlAbrir(Of Ge1906a)(Sub(f)
                                         ' The from and to ids both equal the second appointment,
                                         ' so exactly one row is listed.
                                         f.TxtIdeDesde.Text = Otra : f.TxtIdeHasta.Text = Otra
                                         f.BtnRefresh.PerformClick()
                                         PorIde = f.DgG19.RowCount
                                         f.Close()
                                     End Sub)
        Using f As New Ge1906a : f.PrgCG1906a() : End Using
        Assert.Equal(2, PorCus)
        Assert.Equal(1, PorIde)
    End Sub

    <Fact>
    Public Sub Plan_Del_Dia_Por_Departamento_Pone_La_Cita_En_Sus_Horas()
        ' Booked on G00Hoy with the default 09:00 to 10:00.
        Clinica.Cita(SaguComun.ClinDTMem.wg00.G00Hoy)
        ' A second one starting off the quarter hour, 10:10 for 20 minutes, takes the 10:00 and 10:15 slots
        Clinica.Cita(SaguComun.ClinDTMem.wg00.G00Hoy, "10", "10", "20")
        ' Puts the attendant in department TER and gives both appointments type Office at Sala 1,
        ' the place text that the plan's first quarter shows.
        BaseDatos.Sql("UPDATE Ges10 SET G10Dpt = 'TER' WHERE G10Cod = @p0; UPDATE Ges19App SET G19Tipo = 'Office', G19Lugar = 'Sala 1' WHERE G19Att = @p0", Clinica.Att)
        Dim Col = "", Filas = ""
        Dialogos.AlAbrir(Of Ge1909e)(Sub(f)
                                         Try
                                             ' Selects the first department item whose text starts
                                             ' with TER.
                                             f.CbG03Dpt.SelectedIndex = Enumerable.Range(0, f.CbG03Dpt.Items.Count).First(Function(i) f.CbG03Dpt.GetItemText(f.CbG03Dpt.Items(i)).StartsWith("TER"))
                                             Dim Dt = CType(f.DGTime.DataSource, DataTable)
                                             Col = Dt.Columns.Cast(Of DataColumn).Last.ColumnName
                                             ' Keeps the slots before 10:00. The comparison is on
                                             ' the HH:MM strings, which sort correctly because
                                             ' they are zero-padded.
                                             Filas = String.Join("|", Dt.Rows.Cast(Of DataRow).Where(Function(r) r("TIME") < "10:00").Select(Function(r) r("TIME") & " " & CStr(r(Col)).Trim))
                                         Finally
                                             ' Finally closes the screen whether or not one of the
                                             ' lookups above throws.
                                             f.Close()
                                         End Try
                                     End Sub)
        Using f As New Ge1909e : f.PrgCG1909c() : End Using
        Assert.Equal("Terapeuta ", Col)
        ' Only the first two quarters of the hour carry text; the last two are marked *.
        Assert.Equal("09:00 Of-Sala 1|09:15 Cliente|09:30 *|09:45 *", Filas)
        ' By department and colour: one row per attendant, the appointment's quarter hours marked
        Dialogos.AlAbrir(Of Ge1909b)(Sub(f)
                                         Try
                                             f.CbG03Dpt.SelectedValue = "TER"
                                             ' Finds the attendant's row in the grid's table by
                                             ' G19AttGru.
                                             Dim r = CType(f.DgG19.DataSource, DataTable).Select("G19AttGru = " & Clinica.Att)(0)
                                             ' Joins the name, the colour and every column whose
                                             ' value is *.
                                             Filas = r("G11NamAtt") & " " & r("G10Color") & " " & String.Join(",", r.Table.Columns.Cast(Of DataColumn).Where(Function(c) CStr(r(c)) = "*").Select(Function(c) c.ColumnName))
                                         Finally
                                             f.Close()
                                         End Try
                                     End Sub)
        Using f As New Ge1909b : f.PrgCG1909b() : End Using
        ' Worked example: 09:00 to 10:00 marks Wt0900 to Wt0945. The 10:10 to 10:30 appointment
        ' starts inside the 10:00 quarter and ends at 10:30, so it marks Wt1000 and Wt1015 but not
        ' Wt1030.
        Assert.Equal("Terapeuta Prueba Blue Wt0900,Wt0915,Wt0930,Wt0945,Wt1000,Wt1015", Filas)
    End Sub

    <Fact>
    Public Sub Tiempo_No_Disponible_Agrega_Pendiente_Confirma_Y_Borra_El_Bloque()
        Dim Pasos As New List(Of String), Filas = -1
        ' Records the block's step and text each time it is called.
        Dim Paso = Sub() Pasos.Add(Clinica.Fila("SELECT G19StepG, G19Tex0G FROM Ges19Blk WHERE G19Att = @p0", Clinica.Att))
        Dialogos.AlAbrir(Of Ge1901k2)(Sub(f)
                                          f.DTPDesde.Value = CDate(Dia) : f.DTPHasta.Value = CDate(Dia)
                                          ' BtnOff opens Ge1901k1 to add the block, and Refresh
                                          ' then lists it before the Modify and Delete clicks.
                                          f.BtnOff.PerformClick() : f.BtnRefresh.PerformClick()
                                          Paso()
                                          ' Modify on the first row changes the block's status, as
                                          ' the second recorded step shows.
                                          Clinica.Clic(f.DgG19, "BtnMod", 0)
                                          Paso()
                                          Clinica.Clic(f.DgG19, "BtnDel", 0)
                                          ' Delete leaves no rows in the grid and, as the last
                                          ' assertion checks, none in Ges19Blk.
                                          Filas = f.DgG19.RowCount
                                          f.Close()
                                      End Sub)
        ' Added in Ge1901k1 as "Add/Mod Time Unavailable" opens it
        Dialogos.AlAbrir(Of Ge1901k1)(Sub(f)
                                          f.DTPDate.Value = CDate(Dia)
                                          f.TxtTim1HH.Text = "13" : f.TxtTim1MM.Text = "00" : f.TxtTim1EHH.Text = "14" : f.TxtTim1EMM.Text = "00"
                                          f.BtnIns19.PerformClick()
                                          ' The message is prefixed with the screen name so that
                                          ' the Dijo check matches only this screen's text.
                                          Mensajes.Add("Ge1901k1: " & f.TxtMsg.Text) : f.Close()
                                      End Sub)
        Using f As New Ge1901k2 : f.PrgGe1901K2(Clinica.Att) : End Using
        Assert.True(Dialogos.Dijo("Ge1901k1: Time Unavailable Added"), String.Join(vbLf, Mensajes))
        ' Each status with its text from Ges03Step
        Assert.Equal("21 Pending|22 Confirmed", String.Join("|", Pasos))
        Assert.Equal(0, Filas)
        Assert.Equal(0, CInt(BaseDatos.Valor("SELECT Count(*) FROM Ges19Blk WHERE G19Att = @p0", Clinica.Att)))
    End Sub

    <Fact>
    Public Sub Tiempo_No_Disponible_Marca_La_Cita_Que_Cae_Dentro_Del_Bloque()
        Dim Ide = Clinica.Cita(Dia), Choque = ""
        Dialogos.AlAbrir(Of Ge1901k2)(Sub(f)
                                          f.DTPDesde.Value = CDate(Dia) : f.DTPHasta.Value = CDate(Dia)
                                          f.BtnOff.PerformClick() : f.BtnRefresh.PerformClick()
                                          ' Reads the G19Clash cell of the listed block after
                                          ' Refresh.
                                          Choque = f.DgG19.Rows(0).Cells("G19Clash").Value.ToString
                                          f.Close()
                                      End Sub)
        ' The 09:00 to 10:00 appointment lies inside an 08:00 to 11:00 block
        Dialogos.AlAbrir(Of Ge1901k1)(Sub(f)
                                          f.DTPDate.Value = CDate(Dia)
                                          f.TxtTim1HH.Text = "08" : f.TxtTim1MM.Text = "00" : f.TxtTim1EHH.Text = "11" : f.TxtTim1EMM.Text = "00"
                                          f.BtnIns19.PerformClick() : f.Close()
                                      End Sub)
        Using f As New Ge1901k2 : f.PrgGe1901K2(Clinica.Att) : End Using
        ' The block's clash cell holds the id of the appointment that falls inside it.
        Assert.Equal(Ide.ToString, Choque)
    End Sub

    <Fact>
    Public Sub Mis_Citas_Muestra_Solo_Las_Del_Terapeuta_Que_Entra()
        Clinica.Cita(SaguComun.ClinDTMem.wg00.G00Hoy)
        ' Sets the signed-in level to 4 and the code to the attendant. The screen then shows that
        ' code, disabled, with one row.
        SaguComun.SegSagu.Wp03a.P03aNIV = 4 : SaguComun.SegSagu.Wp03a.P03cCod = Clinica.Att
        Dim Vio = ""
        Dialogos.AlAbrir(Of Ge1906b)(Sub(f)
                                         Vio = f.TxtCodAtt.Text & " " & f.TxtCodAtt.Enabled & " " & f.DgG19.RowCount
                                         f.Close()
                                     End Sub)
        ' The screen is opened without an attendant argument, so the code it shows comes from the
        ' sign-in fields set above.
        Using f As New Ge1906b : f.PrgCG1906b() : End Using
        Assert.Equal(Clinica.Att & " False 1", Vio)
    End Sub
End Class
