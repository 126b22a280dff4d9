Imports HsUtil
Imports MySqlConnector

''' <summary>
''' The local MariaDB that db/iniciar.sh starts (engine 2), and plain SQL for a test to lay its
''' own rows and read back what a screen wrote.
''' </summary>
Public Module BaseDatos
    Public Const Servidor As String = "127.0.0.1"
    Public Const Base As String = "LANMEDEX"

    ''' <summary>A connection for system pSys pointed at the local database, as the parameter file does.</summary>
    Public Function Conectar(pSys As String) As LanmedexConex
        Dim Cnx As New LanmedexConex(pSys)
        LanmedexConex.parCualMotor = "2"
        LanmedexConex.parRutaMotor = Servidor
        LanmedexConex.parBaseDatos = Base
        LanmedexConex.parUsuario = "lanmedex"
        LanmedexConex.parPassword = "lanmedex"
        LanmedexConex.parUtil = ""
        Return Cnx
    End Function

    Private Function Abrir() As MySqlConnection
        Dim c As New MySqlConnection("Server=" & Servidor & ";Database=" & Base & ";User ID=lanmedex;Password=lanmedex;")
        c.Open()
        Return c
    End Function

    ''' <summary>Runs statements (separated by ";") with @p0, @p1... taken from pValores.</summary>
    Public Function Sql(pSql As String, ParamArray pValores() As Object) As Integer
        Using c = Abrir(), cmd = New MySqlCommand(pSql, c)
            For i = 0 To pValores.Length - 1 : cmd.Parameters.AddWithValue("@p" & i, pValores(i)) : Next
            Return cmd.ExecuteNonQuery()
        End Using
    End Function

    Public Function Leer(pSql As String, ParamArray pValores() As Object) As DataTable
        Using c = Abrir(), cmd = New MySqlCommand(pSql, c)
            For i = 0 To pValores.Length - 1 : cmd.Parameters.AddWithValue("@p" & i, pValores(i)) : Next
            Dim Dt As New DataTable
            Using Rd = cmd.ExecuteReader() : Dt.Load(Rd) : End Using
            Return Dt
        End Using
    End Function

    Public Function Valor(pSql As String, ParamArray pValores() As Object) As Object
        Dim Dt = Leer(pSql, pValores)
        Return If(Dt.Rows.Count > 0, Dt.Rows(0)(0), Nothing)
    End Function
End Module
