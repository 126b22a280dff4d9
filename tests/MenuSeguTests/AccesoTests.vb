''' <summary>Sign-in (Pa0302a), the parameter file and MenuSegu's own start.</summary>
Public Class AccesoTests
    Inherits Pantallas

    ''' <summary>
    ''' The base Pantallas constructor runs first and starts Dialogos and a SEG session. This one
    ''' then removes the TSG rows from the four parameter tables. It inserts system TSG with motor
    ''' '2', and user PRUEBA1 with password CLAVE1 and an expiry far ahead.
    ''' </summary>
    Public Sub New()
        BaseDatos.Sql("DELETE FROM Par03A WHERE P03aSYS = 'TSG'; DELETE FROM Par03B WHERE P03bSYS = 'TSG'; DELETE FROM Par02A WHERE P02aSYS = 'TSG'; DELETE FROM Par01A WHERE P01aSYS = 'TSG'")
        BaseDatos.Sql("INSERT INTO Par01A (P01aSYS, P01aNam, P01QMotor) VALUES ('TSG', 'SISTEMA DE PRUEBA', '2')")
        ' This insert lists no columns, so it depends on Par03A's column order. The tests on
        ' expired passwords overwrite @p3's column through P03aFEHEXP.
        BaseDatos.Sql("INSERT INTO Par03A VALUES ('TSG', @p0, @p1, 'USUARIO DE PRUEBA', 'OFICINA', @p2, 'A', 30, '2026-01-01', '2026-01-01', @p3, '2026-01-01', ' ')", "PRUEBA1", "CLAVE1", 2, "2099-12-31")
    End Sub

    ''' <summary>
    ''' Entrar registers the Pa0302a handler before building the screen that SeguPa0302a_Acceso
    ''' shows. The handler types the credentials and, through Hacer, clicks Aceptar from the form's
    ''' message loop. The result is RetornoPa0302a, which the rejection tests expect to be Nothing.
    ''' </summary>
    Private Function Entrar(pUser As String, pClave As String) As RetornoPa0302a
        Al(Of Pa0302a)(Sub(f)
                                         f.TxtAUser.Text = pUser : f.TxtAClave.Text = pClave
                                         Hacer(f, Sub()
                                                      f.BtnAceptar.PerformClick()
                                                      ' A rejected entry leaves the form showing. Salir
                                                      ' closes it so that SeguPa0302a_Acceso can return.
                                                      If f.Visible Then f.BtnSalir.PerformClick()
                                                  End Sub)
                                     End Sub)
        Dim Acceso As New Pa0302a
        Acceso.SeguPa0302a_Acceso("TSG", 2, "127.0.0.1", "LANMEDEX")
        Return Acceso.RetornoPa0302a
    End Function

    <Fact>
    Public Sub Entrada_Aceptada_Carga_Usuario_Y_Parametros()
        ' Lower-case input is accepted against the stored upper-case PRUEBA1/CLAVE1.
        Dim R = Entrar("prueba1", "clave1")
        Assert.NotNull(R)
        Assert.True(R.Clave_Ok)
        Assert.Equal("USUARIO DE PRUEBA", R.ClPar03a.P03aNombre)
        Assert.NotNull(R.ClPar03a.Wp05f)
        Assert.True(R.ClPar01a.Existe)
        Assert.Equal("SISTEMA DE PRUEBA", R.ClPar01a.P01aNam)
        ' A successful sign-in writes today's date into P03aFEHUSO as yyyy-MM-dd text.
        Assert.Equal(Date.Today.ToString("yyyy-MM-dd"), BaseDatos.Valor("SELECT P03aFEHUSO FROM Par03A WHERE P03aSYS = 'TSG' AND P03aUSER = 'PRUEBA1'"))
    End Sub

    <Fact>
    Public Sub Entrada_Rechazada_Con_Clave_Errada_O_Vacia()
        ' Each Entrar call registers its own handler. The wrong password and the empty password
        ' are therefore rejected one after the other, each with its own message.
        Assert.Null(Entrar("PRUEBA1", "OTRA"))
        Assert.True(Dialogos.Dijo("USUARIO o CLAVE no son Validos"))
        Assert.Null(Entrar("PRUEBA1", ""))
        Assert.True(Dialogos.Dijo("Debe Colocar su PASSWORD o CLAVE"))
    End Sub

    <Fact>
    Public Sub Clave_Expirada_Pide_Cambio()
        ' With the expiry in the past, sign-in opens Pa0302b. Its handler types NUEVA1 twice, and
        ' the entry then goes on.
        BaseDatos.Sql("UPDATE Par03A SET P03aFEHEXP = '2020-01-01' WHERE P03aSYS = 'TSG'")
        Al(Of Pa0302b)(Sub(f)
                                         f.TxtAClave4.Text = "NUEVA1" : f.TxtAClave5.Text = "NUEVA1"
                                         Hacer(f, Sub() f.BtnModificar.PerformClick())
                                     End Sub)
        Dim R = Entrar("PRUEBA1", "CLAVE1")
        Assert.NotNull(R)
        Assert.True(Dialogos.Dijo("Su CLAVE Expiro el: 2020-01-01"))
        Dim Dt = BaseDatos.Leer("SELECT P03aCLAVE, P03aFEHEXP FROM Par03A WHERE P03aSYS = 'TSG' AND P03aUSER = 'PRUEBA1'")
        Assert.Equal("NUEVA1", Dt.Rows(0)(0))
        ' The new expiry is today plus 30 days, the 30 in the row the constructor inserted.
        Assert.Equal(Date.Today.AddDays(30).ToString("yyyy-MM-dd"), Dt.Rows(0)(1))
    End Sub

    <Fact>
    Public Sub Clave_Expirada_Sin_Cambio_Rechaza()
        BaseDatos.Sql("UPDATE Par03A SET P03aFEHEXP = '2020-01-01' WHERE P03aSYS = 'TSG'")
        ' Closing Pa0302b without a change makes the whole entry fail.
        Al(Of Pa0302b)(Sub(f) f.Close())
        Assert.Null(Entrar("PRUEBA1", "CLAVE1"))
        Assert.True(Dialogos.Dijo("Entrada Rechazada"))
    End Sub

    <Fact>
    Public Sub Nivel_3_Sin_Respuestas_Responde_Preguntas()
        ' At level 3 with one unanswered question (values S,N), Pa0301c opens. Leaving it with
        ' Salir still lets the entry through, and the stored answer is S, the first listed value.
        BaseDatos.Sql("UPDATE Par03A SET P03aNIV = 3 WHERE P03aSYS = 'TSG'")
        BaseDatos.Sql("INSERT INTO Par02A VALUES ('TSG', 1, 'PUEDE ANULAR', 'S,N')")
        Al(Of Pa0301c)(Sub(f) f.BtnSalir.PerformClick())
        Assert.NotNull(Entrar("PRUEBA1", "CLAVE1"))
        Assert.Equal("S", BaseDatos.Valor("SELECT P03bRESP FROM Par03B WHERE P03bSYS = 'TSG' AND P03bUSER = 'PRUEBA1' AND P03bNRO = 1"))
    End Sub

    <Fact>
    Public Sub Version_1_10_Es_Mas_Nueva_Que_La_1_9_Y_Entra()
        ' CON (a parameter file, no program of its own here) gets version 1.9 on its module screen.
        Try
            ' The Pa0101b handler sets 1.9 on CON's module screen, opened by SeguPa0101b in mode
            ' "M" with the record that LeeReg_Var reads.
            Al(Of Pa0101b)(Sub(f)
                               f.TxtP01Version.Text = "1.9"
                               f.BtnGrabar.PerformClick()
                           End Sub)
            Dim Modulo As New clPar01a
            Modulo.LeeReg_Var("CON", "2")
            Dim Ficha As New Pa0101b
            Ficha.SeguPa0101b(Modulo, "M") : Ficha.Dispose()
            Assert.Equal("1.9", BaseDatos.Valor("SELECT P01Version FROM Par01A WHERE P01aSYS = 'CON'"))

            Sesion.Firmar()
            ' The start must not stop. "1.10" is treated as newer than "1.9", although as plain
            ' text "1.10" would sort before "1.9".
            Dim Seg As New LanmedexSys("CON", "1.10", "2099-12-31")
            Seg.Entrada_Principal(LanmedexComun.Conex)
            Seg.Eliminar_Usuario()
            Assert.False(Seg.HayErrorSalir)
            Assert.Equal("1.10", BaseDatos.Valor("SELECT P01Version FROM Par01A WHERE P01aSYS = 'CON'"))
        Finally
            ' Finally blanks CON's version and status fields, so later tests and runs start from
            ' the same row.
            BaseDatos.Sql("UPDATE Par01A SET P01Version = ' ', P01St1 = ' ', P01St2 = ' ', P01FehMod = ' ' WHERE P01aSYS = 'CON'")
        End Try
    End Sub

    <Fact>
    Public Sub Lee_Archivo_De_Parametros()
        ' Three values are cleared first, so the asserts prove that DameParametros read them again
        ' from the file.
        LanmedexConex.parRutaMotor = "" : LanmedexConex.parBaseDatos = "" : LanmedexConex.parEmailPort = ""
        Dim Par As New ClLeeParTxt
        Par.DameParametros("SEG")
        Assert.False(Par.HayError)
        Assert.Equal("2", LanmedexConex.parCualMotor)
        Assert.Equal("127.0.0.1", LanmedexConex.parRutaMotor)
        Assert.Equal("LANMEDEX", LanmedexConex.parBaseDatos)
        Assert.Equal("2525", LanmedexConex.parEmailPort)
        Assert.Equal("HSSEGPAR.TXT", LanmedexComun.Conex.StrFileInp)
        Assert.EndsWith(IO.Path.DirectorySeparatorChar & "SaguParam", LanmedexComun.Conex.StrDireInp)

        ' A system without its file stops the start with the message, before the sign-in.
        Dim Seg As New LanmedexSys("XYZ", "1", "2099-12-31")
        Seg.Entrada_Principal(LanmedexComun.Conex)
        Assert.True(Seg.HayErrorSalir)
        Assert.True(LanmedexComun.Conex.HayErrorSalir)
        Assert.True(Dialogos.Dijo("Archivo de Parametros NO existe en: "))
    End Sub

    <Fact>
    Public Sub MenuSegu_Rechaza_Su_Licencia_Expirada()
        ' The Par04A row for SEG/ADMIN is removed first. The last assert shows that the failed
        ' start creates no such row.
        BaseDatos.Sql("DELETE FROM Par04A WHERE P04SYS = 'SEG' AND P04User = 'ADMIN'")
        Al(Of Pa0302a)(Sub(f)
                                         f.TxtAUser.Text = "ADMIN" : f.TxtAClave.Text = "ADMIN"
                                         f.BtnAceptar.PerformClick()
                                     End Sub)
        Dim Menu As New MenuSegu.MenuSegu
        Menu.ShowDialog()
        ' The licence message is shown, the shared SegLanmedex is flagged to exit, and the menu
        ' never becomes visible.
        Assert.True(Dialogos.Dijo("Su Licencia Expiro el: 2026-07-21"))
        Assert.True(LanmedexComun.SegLanmedex.HayErrorSalir)
        Assert.False(Menu.Visible)
        Assert.Equal(0L, CLng(BaseDatos.Valor("SELECT COUNT(*) FROM Par04A WHERE P04SYS = 'SEG' AND P04User = 'ADMIN'")))
    End Sub
End Class
