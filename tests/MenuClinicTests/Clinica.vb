Imports MenuClinic

''' <summary>
''' The clinic session as MenuClinic's start leaves it (CLI signed in, ClinDTMem loaded, company and
''' branch 1 of the seed), with a test attendant and customer of their own codes and none of their rows.
''' </summary>
Friend Module Clinica
    Public Const Att As Integer = 9701, Cus As Integer = 9702

    Public Sub Entrar()
        Dialogos.Iniciar()
        SaguComun.SegSagu = Sesion.Entrar("CLI")
        SaguComun.Conex = BaseDatos.Conectar("CLI")
        Limpiar()
        BaseDatos.Sql("INSERT INTO Ges11 (G11Cod, G11Tip, G11APE, G11NAM) VALUES (@p0, 0, 'Prueba', 'Terapeuta'), (@p1, 0, 'Prueba', 'Cliente');" &
                      "INSERT INTO Ges10 (G10Cia, G10Cod, G10Que, G10Sit, G10Color) VALUES (1, @p0, 3, 'A', 'Blue'), (1, @p1, 1, 'A', 'Black')", Att, Cus)
        SaguComun.ClinDTMem = New SaguDt
        SaguComun.ClinDTMem.Carga_Basica()
        SaguComun.ClinDTMem.wg01.CambioDeCia("1")
        SaguComun.ClinDTMem.wg02.CambioDeAge(1)
        ' The week of the working date, as MenuClinic's BuscarSemana leaves it
        SaguComun.ClinDTMem.wg91 = New ClGes91Sem With {.G91sIni = SaguComun.ClinDTMem.wg00.G00Hoy}
        SaguComun.ClinDTMem.wg91.LeeReg()
        SaguComun.ClinDTMem.wSemDes = SaguComun.ClinDTMem.wg91.G91sIni : SaguComun.ClinDTMem.wSemHas = SaguComun.ClinDTMem.wg91.G91sFin
    End Sub

    ''' <summary>Disposes every window the test saw, when the test ends.</summary>
    Public Sub Limpiar()
        Dim Vistos = CType(GetType(Dialogos).GetField("Vistos", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing), HashSet(Of Form))
        ' A file dialog's own window is left to it: its folder reader thread still calls back into it
        For Each f In Vistos.Reverse().Where(Function(x) x.GetType.Assembly IsNot GetType(Form).Assembly OrElse x.GetType.Name = "MessageBoxForm").ToList() : f.Dispose() : Next
        Vistos.Clear()
        BaseDatos.Sql("DELETE FROM Ges19Cus WHERE G19Cus = @p1; DELETE FROM Ges19App WHERE G19Att = @p0; DELETE FROM Ges19Att WHERE G19Att = @p0;" &
                      "DELETE FROM Ges21Mon WHERE G21Cod = @p1; DELETE FROM Ges22Mon WHERE G22Cod = @p1; DELETE FROM Clt12a WHERE C12Clt = @p1;" &
                      "DELETE FROM Clt11a WHERE C11Cus = @p1; DELETE FROM Ges29App WHERE G29Att = @p0; DELETE FROM Ges10 WHERE G10Cod IN (@p0, @p1);" &
                      "DELETE FROM Ges11 WHERE G11Cod IN (@p0, @p1); DELETE FROM Ges14 WHERE G14Cod IN (@p0, @p1); DELETE FROM Ges19Blk WHERE G19Att = @p0", Att, Cus)
    End Sub

    ''' <summary>A new appointment of the test attendant and customer on pFecha at 09:00 (or pHH:pMM) for 60
    ''' (or pMin) minutes, entered in Ge1901a as Appointments: New does; returns the attendant's last id.</summary>
    Public Function Cita(pFecha As String, Optional pHH As String = "09", Optional pMM As String = "00", Optional pMin As String = "60") As Integer
        Dim wg19 As New ClGes19App With {.G19Date = pFecha, .G19Att = Att, .G19Cus = Cus}, Msg = "(not pressed)"
        Dialogos.AlAbrir(Of Ge1901a)(Sub(f)
                                         f.TxtG19Tim1HH.Text = pHH : f.TxtG19Tim1MM.Text = pMM : f.TxtG19Min1.Text = pMin
                                         ' Pressed once the action has returned, as a user's click comes
                                         f.BeginInvoke(New MethodInvoker(Sub()
                                                                             f.BtnIns19.PerformClick()
                                                                             Msg = f.TxtMsg.Text
                                                                             If f.Visible Then f.Close()
                                                                         End Sub))
                                     End Sub)
        Using f As New Ge1901a
            f.PrgGe1901a(wg19)
        End Using
        Dim Ide = BaseDatos.Valor("SELECT Max(G19Ide) FROM Ges19App WHERE G19Att = @p0", Att)
        If IsDBNull(Ide) Then Throw New Exception("Ge1901a: " & Msg & " / " & String.Join("|", Dialogos.Mensajes))
        Return CInt(Ide)
    End Function

    ''' <summary>An e-mail address of person pCod as Ge1101a saves it (domain with "@"), with the mail
    ''' parameters pointed at the local sink (stubs/smtp_sink.py on 2525); returns the address.</summary>
    Public Function Buzon(pCod As Integer) As String
        Dim Dir = "t" & Guid.NewGuid.ToString("N")
        BaseDatos.Sql("INSERT INTO Ges14 (G14Cod, G14Que, G14Mail, G14Doma) VALUES (@p0, 'A', @p1, '@prueba.example')", pCod, Dir)
        HsUtil.LanmedexConex.parEmailFrom = "clinica@prueba.example" : HsUtil.LanmedexConex.parEmailPass = ""
        HsUtil.LanmedexConex.parEmailPort = "2525" : HsUtil.LanmedexConex.parEmailHost = "127.0.0.1"
        Return Dir & "@prueba.example"
    End Function

    ''' <summary>The one mail the sink saved for address pDir.</summary>
    Public Function Correo(pDir As String) As String
        Return IO.Directory.GetFiles("/tmp/smtp_sink").Select(Function(a) IO.File.ReadAllText(a)).Single(Function(t) t.Contains("To: " & pDir))
    End Function

    ''' <summary>The columns of a row as one text, e.g. "5 5 10:00 60".</summary>
    Public Function Fila(pSql As String, ParamArray pValores() As Object) As String
        Return String.Join(" ", BaseDatos.Leer(pSql, pValores).Rows(0).ItemArray.Select(Function(x) x.ToString.Trim))
    End Function

    ''' <summary>MenuClinic started and signed in as ADMIN, as `programa.sh MenuClinic` leaves it.</summary>
    Public Function Menu() As MenuClinic.MenuClinic
        Sesion.Firmar()
        Dim m As New MenuClinic.MenuClinic
        m.Show()
        Return m
    End Function

    ''' <summary>Keys typed into a text box one by one (WM_CHAR), so its KeyPress handler decides what stays.</summary>
    Public Sub Teclear(pTxt As TextBox, pTexto As String)
        pTxt.Focus()
        For Each c As Char In pTexto
            Dim m = Message.Create(pTxt.Handle, &H102, New IntPtr(AscW(c)), IntPtr.Zero)
            GetType(TextBox).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(pTxt, {m})
        Next
    End Sub

    ''' <summary>A click on a cell of a grid, as the user does it.</summary>
    Public Sub Clic(pDg As DataGridView, pCol As String, pFila As Integer)
        pDg.CurrentCell = pDg.Rows(pFila).Cells(pCol)
        GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
            Invoke(pDg, {New DataGridViewCellEventArgs(pDg.Columns(pCol).Index, pFila)})
    End Sub
End Module
