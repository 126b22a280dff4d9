Imports MenuClinic

''' <summary>Appointment views: by attendant (time off, e-mail, print), by customer (e-mail), by customer/attendant,
''' by id and the department plan, each through its screen.</summary>
Public Class VistasTests
    Implements IDisposable

    Const Dia As String = "2026-03-02"

    Public Sub New()
        Clinica.Entrar()
        ' The local SMTP sink tests/ejecutar.sh starts
        HsUtil.LanmedexConex.parEmailFrom = "clinica@localhost" : HsUtil.LanmedexConex.parEmailPass = ""
        HsUtil.LanmedexConex.parEmailPort = "2525" : HsUtil.LanmedexConex.parEmailHost = "127.0.0.1"
        BaseDatos.Sql("INSERT INTO Ges14 (G14Cod, G14Que, G14Mail, G14Doma) VALUES (@p0, 'A', 'terapeuta', 'clinica.test'), (@p1, 'A', 'cliente', 'clinica.test')", Clinica.Att, Clinica.Cus)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Clinica.Limpiar()
    End Sub

    Private Shared Function Correos() As Integer
        Return If(IO.Directory.Exists("/tmp/smtp_sink"), IO.Directory.GetFiles("/tmp/smtp_sink").Length, 0)
    End Function

    <Fact>
    Public Sub Por_Terapeuta_Lista_Citas_Y_Tiempo_Libre_Envia_Correo_E_Imprime()
        Dim Ide = Clinica.Cita(Dia)
        BaseDatos.Sql("INSERT INTO Ges19Blk (G19Ide, G19Cia, G19Att, G19Date, G19Tim1, G19Min1, G19Tim1E, G19StepG, G19Tex0G, G19Tex1, G19Tipo, G19Lugar, G19CanCus, G19CanAtt) VALUES (0, 1, @p0, @p1, '13:00', 60, '14:00', 0, 'Almuerzo', '', '', '', 0, 1)", Clinica.Att, Dia)
        Dim Filas = "", Informe As Object = Nothing, Antes = Correos()
        Dialogos.AlAbrir(Of HsUtil.OpcionesImpresion)(Sub(f) CType(f.Controls.Find("BtnAceptar", True)(0), Button).PerformClick())
        Dialogos.AlAbrir(Of HsUtil.ImpresionPantalla)(Sub(f)
                                                          Informe = f.CRViewer.ReportSource
                                                          f.Close()
                                                      End Sub)
        Dialogos.AlAbrir(Of Ge1906b)(Sub(f)
                                         Filas = String.Join("|", f.DgG19.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("G19Tim1").Value.ToString.Trim & " " & r.Cells("G11NamCus").Value.ToString.Trim))
                                         f.BtnMail.PerformClick()
                                         f.BtnPrint.PerformClick()
                                     End Sub)
        Using f As New Ge1906b : f.PrgCG1906b_Uno(Clinica.Att, Dia, "2026-03-08") : End Using
        Assert.Equal("09:00 Cliente Prueba|13:00 N/A", Filas)
        Assert.IsType(Of Ge1906bCR)(Informe)
        Assert.False(Dialogos.Dijo("No se pudo enviar"))
        Assert.Equal(Antes + 1, Correos())
    End Sub

    <Fact>
    Public Sub Por_Cliente_Lista_Sus_Citas_Y_Se_Las_Envia()
        Clinica.Cita(Dia) : Clinica.Cita("2026-03-09")
        Dim Filas = 0, Antes = Correos()
        Dialogos.AlAbrir(Of Ge1906c)(Sub(f)
                                         Filas = f.DgG19.RowCount
                                         f.BtnMail.PerformClick()
                                         f.Close()
                                     End Sub)
        Using f As New Ge1906c : f.PrgCG1906cCus(Clinica.Cus) : End Using
        Assert.Equal(2, Filas)
        Assert.False(Dialogos.Dijo("No se pudo enviar"))
        Assert.Equal(Antes + 1, Correos())
    End Sub

    <Fact>
    Public Sub Por_Cliente_Y_Terapeuta_Y_Por_Numero()
        Dim Ide = Clinica.Cita(Dia), Otra = Clinica.Cita("2026-03-09")
        Dim PorCus = 0, PorIde = 0
        Dialogos.AlAbrir(Of Ge1906d)(Sub(f)
                                         f.TxtCodAtt.Text = Clinica.Att : f.TxtCodCus.Text = Clinica.Cus
                                         f.DTPDesde.Value = CDate(Dia) : f.DTPHasta.Value = CDate("2026-03-31")
                                         f.BtnRefresh.PerformClick()
                                         PorCus = f.DgG19.RowCount
                                         f.Close()
                                     End Sub)
        Using f As New Ge1906d : f.PrgCG1906d() : End Using
        Dialogos.AlAbrir(Of Ge1906a)(Sub(f)
                                         f.TxtIdeDesde.Text = Otra : f.TxtIdeHasta.Text = Otra
                                         f.BtnRefresh.PerformClick()
                                         PorIde = f.DgG19.RowCount
                                         Dialogos.Mensajes.Add(f.TxtMsg.Text & "/" & f.LblCanReg.Text)
                                         f.Close()
                                     End Sub)
        Using f As New Ge1906a : f.PrgCG1906a() : End Using
        Assert.Equal(2, PorCus)
        Assert.True(1 = PorIde, String.Join("|", Dialogos.Mensajes))
    End Sub

    <Fact>
    Public Sub Plan_Del_Dia_Por_Departamento_Pone_La_Cita_En_Su_Hora()
        Dim Hoy = SaguComun.ClinDTMem.wg00.G00Hoy
        Clinica.Cita(Hoy)
        Dim Fila = ""
        Dialogos.AlAbrir(Of Ge1909e)(Sub(f)
                                         Dim r = f.DGTime.Rows.Cast(Of DataGridViewRow).First(Function(x) x.Cells.Cast(Of DataGridViewCell).Any(Function(c) CStr(c.FormattedValue).Contains("Terapeuta")))
                                         Fila = String.Join(" ", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) CStr(c.FormattedValue).Trim).Where(Function(t) t <> ""))
                                         f.Close()
                                     End Sub)
        Using f As New Ge1909e : f.PrgCG1909c() : End Using
        Assert.Contains("Cliente", Fila)
    End Sub
End Class
