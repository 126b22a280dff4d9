''' <summary>
''' Screens of the sign-in and user companions (Pa0302b, Pa0302c, Pa0301c, Pa0301d), the licence
''' screen (Qt9706a) and the classes other programs use (clPar51IBM, ClNu53Edo).
''' </summary>
Public Class CompanerosTests
    Inherits Pantallas

    ''' <summary>
    ''' W03a is the TSC user's record, read once in the constructor and passed to the screens under
    ''' test.
    ''' </summary>
    Private W03a As clPar03a

    ''' <summary>
    ''' The constructor removes the TSC rows and inserts user TUPREG at level 3 with password
    ''' CLAVE1, then reads that row into W03a.
    ''' </summary>
    Public Sub New()
        BaseDatos.Sql("DELETE FROM Par03A WHERE P03aSYS = 'TSC'; DELETE FROM Par03B WHERE P03bSYS = 'TSC'; DELETE FROM Par03C WHERE P03cSYS = 'TSC'; DELETE FROM Par02A WHERE P02aSYS = 'TSC'")
        BaseDatos.Sql("INSERT INTO Par03A VALUES ('TSC', 'TUPREG', 'CLAVE1', 'PEDRO', 'OFICINA', 3, 'A', 30, '2026-01-01', '2026-01-01', '2099-12-31', '2026-01-01', ' ')")
        W03a = New clPar03a With {.P03aSYS = "TSC", .P03aUser = "TUPREG"}
        W03a.LeeReg()
    End Sub

    <Fact>
    Public Sub Cambio_De_Clave_Valida_La_Nueva()
        ' Three tries, each refused in turn: "AB" is under four characters, NUEVA1/NUEVA2 differ,
        ' and clave1/CLAVE1 matches the old password. Close then ends the screen.
        Al(Of Pa0302b)(Sub(f) Hacer(f, Sub()
                                           For Each Par In {"AB|AB", "NUEVA1|NUEVA2", "clave1|CLAVE1"}
                                               f.TxtAClave4.Text = Par.Split("|"c)(0) : f.TxtAClave5.Text = Par.Split("|"c)(1)
                                               f.BtnModificar.PerformClick()
                                           Next
                                           f.Close()
                                       End Sub))
        ' PrgPa0302b returns False after the three refusals, and the stored password is still
        ' CLAVE1.
        Assert.False(New Pa0302b().PrgPa0302b(W03a))
        Assert.True(Dialogos.Dijo("menos de Cuatro(4) Caracteres"))
        Assert.True(Dialogos.Dijo("debe ser igual a la clave de la pregunta 2"))
        Assert.True(Dialogos.Dijo("debe ser diferente a la Clave ANTIGUA"))
        Assert.Equal("CLAVE1", BaseDatos.Valor("SELECT P03aCLAVE FROM Par03A WHERE P03aSYS = 'TSC'"))
    End Sub

    <Fact>
    Public Sub Cambio_De_Clave_En_IBM_Por_cwbx()
        Al(Of Pa0302c)(Sub(f) Hacer(f, Sub() f.btnCambiarClave.PerformClick()))
        Assert.True(New Pa0302c().ChgIbmPassw("tupreg", "vieja1", "nueva1"))
        ' This second Pa0302c handler closes the screen when it is still visible after the refused
        ' change.
        Al(Of Pa0302c)(Sub(f) Hacer(f, Sub()
                                           f.btnCambiarClave.PerformClick()
                                           If f.Visible Then f.Close()
                                       End Sub))
        Assert.False(New Pa0302c().ChgIbmPassw("TUPREG", "VIEJA1", "OTRA1"))
    End Sub

    <Fact>
    Public Sub Preguntas_De_Seguridad_Acepta_Solo_Valores_De_La_Lista()
        ' Two questions are added: question 1 with values S,N and question 2 with A,B,C.
        ' BuscaPar03b loads them into Wp03b for the screen.
        BaseDatos.Sql("INSERT INTO Par02A VALUES ('TSC', 1, 'PUEDE ANULAR', 'S,N'), ('TSC', 2, 'NIVEL', 'A,B,C')")
        W03a.BuscaPar03b()
        Al(Of Pa0301c)(Sub(f)
                           Dim Dt As DataTable = f.DGPar03b.DataSource
                           ' The answers are written straight into the grid's DataTable. " n " is
                           ' stored trimmed and upper-cased as N. "X" is not in A,B,C, and
                           ' question 2 ends as A, the first listed value.
                           Dt.Rows(0)("P03bRespNew") = " n " : Dt.Rows(1)("P03bRespNew") = "X"
                           Hacer(f, Sub() f.BtnModificar.PerformClick())
                       End Sub)
        Dim Preg As New Pa0301c
        Preg.SeguPa0301c(W03a, W03a.Wp03b) : Preg.Dispose()
        Assert.Equal("N|A", BaseDatos.Valor("SELECT GROUP_CONCAT(P03bRESP ORDER BY P03bNRO SEPARATOR '|') FROM Par03B WHERE P03bSYS = 'TSC'"))
    End Sub

    <Fact>
    Public Sub Companias_Del_Usuario_Y_Sus_Reglas()
        ' The first add succeeds. The second, identical except for "C1" against "c1", is refused
        ' as a duplicate. Company 0 is refused while rows exist. An assert that fails in here is
        ' stored in Fallo and thrown again by Dispose.
        Al(Of Pa0301d)(Sub(f) Hacer(f, Sub()
                                           f.TxtCia.Text = "1" : f.TxtSuc.Text = "2" : f.TxtDiv.Text = "0" : f.TxtCaj.Text = "c1" : f.TxtCod.Text = "5"
                                           f.BtnAdd.PerformClick()
                                           f.TxtCia.Text = "1" : f.TxtSuc.Text = "2" : f.TxtDiv.Text = "0" : f.TxtCaj.Text = "C1" : f.TxtCod.Text = "5"
                                           f.BtnAdd.PerformClick()
                                           f.TxtCia.Text = "0"
                                           f.BtnAdd.PerformClick()
                                           Assert.Equal(1, f.DGPar03c.RowCount)
                                           f.BtnEli.PerformClick()
                                           f.BtnSalir.PerformClick()
                                       End Sub))
        Dim Cias As New Pa0301d
        Cias.SeguPa0301d("TSC", "TUPREG", "PEDRO") : Cias.Dispose()
        Assert.True(Dialogos.Dijo("Registro DUPLICADO"))
        Assert.True(Dialogos.Dijo("NO puede incorporar una Cia.=0 si ya hay datos"))
        ' After the one added row is deleted, the table holds a single row with company, branch
        ' and code all 0.
        Assert.Equal("0|0|0", BaseDatos.Valor("SELECT GROUP_CONCAT(CONCAT(P03cCia, '|', P03cSuc, '|', P03cCod)) FROM Par03C WHERE P03cSYS = 'TSC'"))
    End Sub

    <Fact>
    Public Sub Licencias_Piden_Su_Clave()
        ' An empty password gives "Missing", and OTRA gives "Wrong". The grid stays unbound and
        ' the field stays editable. BtnAdd without initials is refused, so RetornoQt9706a stays
        ' Nothing.
        Al(Of Qt9706a)(Sub(f) Hacer(f, Sub()
                                           f.BtnEnter.PerformClick()
                                           f.TxtPassw.Text = "OTRA"
                                           f.BtnEnter.PerformClick()
                                           Assert.Null(f.DG97Lic.DataSource)
                                           Assert.False(f.TxtPassw.ReadOnly)
                                           f.BtnAdd.PerformClick()
                                           f.BtnSalir.PerformClick()
                                       End Sub))
        Dim Lic As New Qt9706a
        Lic.SeguQt9706a(" ") : Lic.Dispose()
        Assert.True(Dialogos.Dijo("Missing Password"))
        Assert.True(Dialogos.Dijo("Wrong Password"))
        Assert.True(Dialogos.Dijo("You MUST enter the initials"))
        Assert.Null(Lic.RetornoQt9706a)
    End Sub

    <Fact>
    Public Sub Cola_De_Programas_IBM_Graba_Y_Ejecuta()
        BaseDatos.Sql("DELETE FROM Par51IBM WHERE P51Sys = 'TSC'")
        ' The log is deleted first, so the wait below can only see a log written after this save.
        IO.File.Delete("ExeIBM.log")
        Dim W51 As New clPar51IBM With {.P51Prog = "IN4102B", .P51Situ = " ", .P51Sys = "TSC", .P51Ide = 7}
        W51.GrabaReg()
        Assert.False(W51.IOerror)
        W51 = New clPar51IBM With {.P51Prog = "IN4102B", .P51Sys = "TSC"}
        W51.LeeReg()
        Assert.True(W51.Existe)
        Assert.Equal(7, W51.P51Ide)
        ' GrabaReg stores ADMINISTRADOR as the operator, although none was set.
        Assert.Equal("ADMINISTRADOR", W51.P51Oper)
        ' The test polls for the log up to 50 times, 100 ms apart, about 5 seconds, because the
        ' log appears some time after the save.
        For i = 1 To 50
            If IO.File.Exists("ExeIBM.log") Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.Contains("[lanmedex] [****] [127.0.0.1]", IO.File.ReadAllText("ExeIBM.log"))
    End Sub

    <Fact>
    Public Sub Cola_De_Programas_IBM_Cambia_La_Situacion()
        ' System TSD is separate from the TSC test, so the two queue tests never share rows.
        BaseDatos.Sql("DELETE FROM Par51IBM WHERE P51Sys = 'TSD'")
        Dim W51 As New clPar51IBM With {.P51Prog = "IN4102B", .P51Situ = " ", .P51Sys = "TSD", .P51Ide = 8}
        W51.GrabaReg()
        W51 = New clPar51IBM With {.P51Prog = "IN4102B", .P51Sys = "TSD"}
        W51.LeeReg()
        W51.P51Situ = "P"
        W51.UpdateReg_Status()
        Assert.False(W51.IOerror)
        ' Changing the status must not show any message.
        Assert.Empty(Dialogos.Mensajes)
        Assert.Equal("P", BaseDatos.Valor("SELECT P51Situ FROM Par51IBM WHERE P51Sys = 'TSD' AND P51Ide = 8"))
    End Sub

    <Fact>
    Public Sub Estados_Y_Poblaciones_De_La_Sesion()
        ' State 91 is removed and inserted again with two towns, so the counts are exact on any
        ' run.
        BaseDatos.Sql("DELETE FROM Nu53Edo WHERE U53Edo = 91; DELETE FROM Nu54Pob WHERE U54Edo = 91")
        BaseDatos.Sql("INSERT INTO Nu53Edo VALUES (91, 'ESTADO PRUEBA', 1); INSERT INTO Nu54Pob VALUES (91, 1, 'PUEBLO UNO'), (91, 2, 'PUEBLO DOS')")
        Dim Seg = LanmedexComun.SegLanmedex
        Seg.Cargar_Nu53e()
        ' Dt53w has one row for each town of state 91. Dt53t is looked up by state and town.
        Assert.Equal(2, Seg.Wu53e.Dt53w.Select("U53Edo = 91").Length)
        Assert.Equal("PUEBLO DOS", Seg.Wu53e.Dt53t.Select("U53Edo = 91 And U54Pob = 2")(0)("U54Nam"))
    End Sub
End Class
