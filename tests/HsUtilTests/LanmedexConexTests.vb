Imports HsUtil

''' <summary>The connection every program reads and writes through, against the local MariaDB.</summary>
Public Class LanmedexConexTests

    ''' <summary>
    ''' xUnit builds a new instance for each Fact, so the constructor below runs before every test.
    ''' </summary>
    Private Conex As LanmedexConex

    Public Sub New()
        Dialogos.Iniciar()
        Conex = BaseDatos.Conectar("SEG")
        ' The table is created if absent and then emptied, so each test starts with no rows.
        BaseDatos.Sql("CREATE TABLE IF NOT EXISTS PruConex (Cod INT NOT NULL PRIMARY KEY, Nom VARCHAR(30), Cnt INT)")
        BaseDatos.Sql("DELETE FROM PruConex")
    End Sub

    <Fact>
    Public Sub Escribe_Lee_Actualiza_Y_Borra()
        ' WritDatos returns True on error, so False means the insert went through.
        Assert.False(Conex.WritDatos("PruConex", "(Cod, Nom, Cnt)", "(1, 'UNO', 5)"))
        Assert.False(Conex.WritDatos("PruConex", "(Cod, Nom, Cnt)", "(2, 'DOS', 7)"))

        ' Table, column list, condition and ordering go in separate pieces; with Cnt > 5 only row
        ' 2 (Cnt 7) qualifies.
        Dim Dt As DataTable = Conex.LeerDatos("PruConex", "Cod, Nom", "Cnt > 5", "Order by Cod")
        Assert.Equal(1, Dt.Rows.Count)
        Assert.Equal("DOS", Dt.Rows(0)("Nom"))
        Assert.Equal(2, Conex.LeerLibre("Select * From PruConex").Rows.Count)
        ' LeerUnDato yields one value, here the count of both rows.
        Assert.Equal(2, CInt(Conex.LeerUnDato("PruConex", "Count(*) as wCanti", "")))

        ' The optimistic counter step callers rely on: CantRegAct tells whether the row was hit.
        Assert.False(Conex.UpdaDatos("PruConex", "Cnt = 6", "Cod = 1 and Cnt = 5"))
        ' The update matched Cod 1 with Cnt 5, so one row changed.
        Assert.Equal(1, Conex.CantRegAct)
        ' Run again, the condition finds Cnt already 6 and misses, which the next line sees as a
        ' count of 0.
        Conex.UpdaDatos("PruConex", "Cnt = 7", "Cod = 1 and Cnt = 5")
        Assert.Equal(0, Conex.CantRegAct)

        Assert.False(Conex.DeltDatos("PruConex", "Cod = 2"))
        ' After Cod 2 is deleted, only Cod 1 remains.
        Assert.Equal(1, BaseDatos.Valor("SELECT COUNT(*) FROM PruConex"))
    End Sub

    <Fact>
    Public Sub Sentencia_Completa_Se_Ejecuta_Tal_Cual()
        Conex.WritDatos("PruConex", "(Cod, Nom, Cnt)", "(3, 'TRES', 1)")
        ' A whole statement in the first argument, with the other pieces empty, is run as written.
        Assert.False(Conex.UpdaDatos("Update PruConex Set Cnt = 9 Where Cod = 3", "", ""))
        Assert.Equal(1, Conex.LeerDatos("Select * From PruConex Where Cnt = 9", "", "", "").Rows.Count)
        Assert.False(Conex.DeltDatos("DELETE From PruConex Where Cod = 3", ""))
        Assert.Equal(0, BaseDatos.Valor("SELECT COUNT(*) FROM PruConex"))
    End Sub

    <Fact>
    Public Sub Error_Devuelve_True_Y_Lo_Informa()
        ' NoExiste is not a column, so the insert fails: True is returned, HayError is set,
        ' TxtError holds the server text, and the MessageBox showing it is recorded by Dialogos.
        Assert.True(Conex.WritDatos("PruConex", "(Cod, NoExiste)", "(4, 1)"))
        Assert.True(Conex.HayError)
        Assert.Contains("NoExiste", Conex.TxtError)
        Assert.True(Dialogos.Dijo("NoExiste"))
        ' A failing read yields an empty table instead of an exception.
        Assert.Equal(0, Conex.LeerLibre("Select * From TablaQueNoEsta").Rows.Count)
        ' The next successful call clears HayError, so the flag reflects only the latest call.
        Assert.False(Conex.WritDatos("PruConex", "(Cod, Nom)", "(4, 'CUATRO')"))
        Assert.False(Conex.HayError)
    End Sub

    <Fact>
    Public Sub FechaHoy_Es_Hoy_En_Texto()
        Assert.Equal(Date.Today.ToString("yyyy-MM-dd"), Conex.FechaHoy)
    End Sub
End Class

''' <summary>SQL Server's "+" between texts, as the programs write it, reaches MySQL as a join of texts.</summary>
Public Class DialectoTests
    <Fact>
    Public Sub Mas_Entre_Textos_Une_Y_Entre_Numeros_Suma()
        Dim Conex = BaseDatos.Conectar("SEG")
        ' '+' joins texts and adds numbers; the '+' inside the literal 'C+D' is left as text.
        Dim Dt = Conex.LeerLibre("Select Trim(' AB ') + ' - ' + Trim('C+D') as a, 2 + 3 as b, 'x' + Cast(1 + 1 as char) as c")
        Assert.Equal("AB - C+D", Dt.Rows(0)("a"))
        Assert.Equal(5, CInt(Dt.Rows(0)("b")))
        Assert.Equal("x2", Dt.Rows(0)("c"))
        ' Joined RTrim results: 'a' and 'b' give 'ab'.
        Assert.Equal("ab", Conex.LeerLibre("Select RTrim('a ') + RTrim('b') as d").Rows(0)("d"))
    End Sub

    <Fact>
    Public Sub Mas_Dentro_De_Un_Texto_Queda_Igual()
        Dim Conex = BaseDatos.Conectar("SEG")
        BaseDatos.Sql("CREATE TABLE IF NOT EXISTS PruConex (Cod INT NOT NULL PRIMARY KEY, Nom VARCHAR(30), Cnt INT)")
        BaseDatos.Sql("DELETE FROM PruConex WHERE Cod = 5")
        ' The '+' inside the quoted '+1' stays as written, while 2 + 3 outside quotes is stored as
        ' 5.
        Assert.False(Conex.WritDatos("PruConex", "(Cod, Nom, Cnt)", "(5, '+1', 2 + 3)"))
        Assert.Equal("+1", BaseDatos.Valor("SELECT Nom FROM PruConex WHERE Cod = 5"))
        Assert.Equal(5, BaseDatos.Valor("SELECT Cnt FROM PruConex WHERE Cod = 5"))
    End Sub

    <Fact>
    Public Sub Update_From_De_SQL_Server_Actualiza_La_Tabla_Nombrada()
        ' The target named by its table name, aliased in the From, with columns both tables have.
        Dialogos.Iniciar()
        Dim Conex = BaseDatos.Conectar("SEG")
        BaseDatos.Sql("CREATE TABLE IF NOT EXISTS PruConex (Cod INT NOT NULL PRIMARY KEY, Nom VARCHAR(30), Cnt INT)")
        BaseDatos.Sql("CREATE TABLE IF NOT EXISTS PruConMas (Cod INT NOT NULL PRIMARY KEY, Nom VARCHAR(30), Cnt INT)")
        ' Only Cod 6 and 7 are cleared and re-inserted, so other rows in these tables are left
        ' alone.
        BaseDatos.Sql("DELETE FROM PruConex WHERE Cod IN (6, 7); DELETE FROM PruConMas WHERE Cod IN (6, 7)")
        BaseDatos.Sql("INSERT INTO PruConex VALUES (6, 'SEIS', 1), (7, 'SIETE', 1); INSERT INTO PruConMas VALUES (6, 'NUEVO', 4), (7, 'OTRO', 8)")
        ' The target PruConex is aliased b in the From; only Cod 6 qualifies, so Nom becomes NUEVO
        ' and Cnt becomes 1 + 4 = 5.
        Assert.False(Conex.UpdaDatos("Update PruConex Set Nom = a.Nom, Cnt = (b.Cnt + a.Cnt) From PruConMas a Inner Join PruConex b On b.Cod = a.Cod Where a.Cod = 6", "", ""))
        Assert.Equal(1, Conex.CantRegAct)
        Assert.Equal("NUEVO", BaseDatos.Valor("SELECT Nom FROM PruConex WHERE Cod = 6"))
        Assert.Equal(5, BaseDatos.Valor("SELECT Cnt FROM PruConex WHERE Cod = 6"))
        ' Row 7, outside the Where, keeps its values, and the source table PruConMas is left
        ' unchanged.
        Assert.Equal("SIETE", BaseDatos.Valor("SELECT Nom FROM PruConex WHERE Cod = 7"))
        Assert.Equal("OTRO", BaseDatos.Valor("SELECT Nom FROM PruConMas WHERE Cod = 7"))
    End Sub

    <Fact>
    Public Sub Numero_Pegado_A_Una_Palabra_Clave_Se_Separa()
        ' SQL Server reads "8Group" as two tokens (clCon07 sends "C07Cod=1Order By"); a quoted text stays.
        Dialogos.Iniciar()
        Dim Conex = BaseDatos.Conectar("SEG")
        ' The literal '8Order' must stay whole while Cod=8Group and Count(*)=1Order are split; the
        ' single row (Cod 8) gives a = '8Order' and a count of 1.
        Dim Dt = Conex.LeerLibre("Select '8Order' as a, Count(*) as b From (Select 8 as Cod) x Where Cod=8Group By a Having Count(*)=1Order By a")
        ' Rows are rendered as "a b" text and joined, so one row yields "8Order 1".
        Assert.Equal("8Order 1", String.Join(" ", Dt.Rows.Cast(Of DataRow).Select(Function(r) r("a") & " " & r("b"))))
    End Sub
End Class
