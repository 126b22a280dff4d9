Imports System.Data.Common
Imports System.Text.RegularExpressions
''' <summary>
''' Connection shared by every program. The par* values come from the parameter file (ClLeeParTxt)
''' and from Par01A; they are Shared, so the programs may also read them unqualified.
''' Engines by parCualMotor: "1" SQL Server, "2" MySQL / MariaDB, "3" IBM i (OleDb IBMDA400).
''' Writ/Upda/DeltDatos return True when the statement failed.
''' </summary>
Public Class LanmedexConex

    Public Shared parSistema As String = ""
    Public Shared parSistTXT As String = ""
    Public Shared parCualMotor As String = ""
    Public Shared parRutaMotor As String = ""
    Public Shared parBaseDatos As String = ""
    Public Shared parDirWork1 As String = ""
    Public Shared parDirWork2 As String = ""
    Public Shared parUsuario As String = ""
    Public Shared parPassword As String = ""
    Public Shared parBDObjeto1 As String = ""
    Public Shared parUtil As String = ""
    Public Shared parRutaInternet As String = ""
    Public Shared parRutaServidor As String = ""
    Public Shared parRutaComparar As String = ""
    Public Shared parRutaEstacion As String = ""
    Public Shared parRutaNombrePC As String = ""
    Public Shared parEmailFrom As String = ""
    Public Shared parEmailPass As String = ""
    Public Shared parEmailPort As String = ""
    Public Shared parEmailHost As String = ""

    Public StrDireInp As String = ""
    Public StrFileInp As String = ""
    Public FechaHoy As String = ""
    Public CantRegAct As Integer = 0
    Public HayError As Boolean = False
    Public HayErrorSalir As Boolean = False
    Public TxtError As String = ""

    Private PrgTitulo As String = "HsUtil: Conexion"

    Sub New(pSys As String)
        parSistema = pSys.Trim.ToUpper
        FechaHoy = Now.ToString("yyyy-MM-dd")
    End Sub

    Private Function Abrir() As DbConnection
        Dim Cnx As DbConnection
        Select Case parCualMotor.Trim
            Case "1"
                Cnx = New SqlClient.SqlConnection("Server=" & parRutaMotor & ";Database=" & parBaseDatos &
                                                   ";User Id=" & parUsuario & ";Password=" & parPassword & ";")
            Case "2"
                Cnx = New MySqlConnector.MySqlConnection("Server=" & parRutaMotor & ";Database=" & parBaseDatos &
                                                          ";User ID=" & parUsuario & ";Password=" & parPassword & ";")
            Case Else
                Cnx = New OleDb.OleDbConnection("Provider=IBMDA400; Data Source=" & parRutaMotor & "; User ID=" & parUsuario &
                                                 "; Password=" & parPassword & ";")
        End Select
        Cnx.Open()
        Return Cnx
    End Function

    ''' <summary>
    ''' The programs join texts with "+" as SQL Server does; MySQL adds them as numbers, so on
    ''' engine 2 a "+" chain holding a quoted text or a text function becomes Concat(...), as
    ''' JalmeTo turns "+" into "||" for IBM i.
    ''' </summary>
    Private Shared Function Dialecto(pSql As String) As String
        If parCualMotor.Trim <> "2" Then Return pSql
        Dim Txt As String = "'(?:[^']|'')*'"
        Dim Op As String = "(?:" & Txt & "|[\w.]+(?:\((?:[^()']|" & Txt & ")*\))?)"
        Dim DeTexto As String = "(?:^|\+\s*)(?:'|(?:[LR]?Trim|Left|Right|Substring|Upper|Lower|Replace)\()"
        ' A quoted text alone is matched too, so the search never starts inside one.
        Return Regex.Replace(pSql, Op & "(?:\s*\+\s*" & Op & ")+|" & Txt,
            Function(m) If(Not Regex.IsMatch(m.Value, "^" & Txt & "$") AndAlso Regex.IsMatch(m.Value, DeTexto, RegexOptions.IgnoreCase),
                           "Concat(" & Separar(m.Value) & ")", m.Value))
    End Function

    ''' <summary>Puts "," for each "+" outside quotes and parentheses.</summary>
    Private Shared Function Separar(pChain As String) As String
        Dim Sb As New Text.StringBuilder
        Dim EnTexto As Boolean = False
        Dim Nivel As Integer = 0
        For Each c As Char In pChain
            If c = "'"c Then EnTexto = Not EnTexto
            If Not EnTexto Then
                If c = "("c Then Nivel += 1
                If c = ")"c Then Nivel -= 1
                If c = "+"c And Nivel = 0 Then Sb.Append(",") : Continue For
            End If
            Sb.Append(c)
        Next
        Return Sb.ToString
    End Function

    Private Function Adaptador() As DbDataAdapter
        Select Case parCualMotor.Trim
            Case "1" : Return New SqlClient.SqlDataAdapter
            Case "2" : Return New MySqlConnector.MySqlDataAdapter
            Case Else : Return New OleDb.OleDbDataAdapter
        End Select
    End Function

    Private Sub Fallo(pSql As String, pEx As Exception)
        HayError = True
        TxtError = pEx.Message
        MessageBox.Show(pEx.Message & vbCrLf & pSql, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    ''' <summary>Runs a statement; returns True on error. CantRegAct keeps the rows it touched.</summary>
    Private Function Ejecutar(pSql As String) As Boolean
        HayError = False : TxtError = ""
        Try
            Using Cnx As DbConnection = Abrir()
                Using Cmd As DbCommand = Cnx.CreateCommand
                    Cmd.CommandText = Dialecto(pSql)
                    CantRegAct = Cmd.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As Exception
            CantRegAct = 0
            Fallo(pSql, ex)
        End Try
        Return HayError
    End Function

    ''' <summary>Runs a whole Select (or With ... Select); an empty table on error.</summary>
    Public Function LeerLibre(pSql As String) As DataTable
        Dim Dt As New DataTable
        HayError = False : TxtError = ""
        Try
            Using Cnx As DbConnection = Abrir()
                Using Cmd As DbCommand = Cnx.CreateCommand
                    Cmd.CommandText = Dialecto(pSql)
                    ' A plain Fill: columns keep no length, key or null limits, so callers may write into the rows they read.
                    Using Da As DbDataAdapter = Adaptador()
                        Da.SelectCommand = Cmd
                        Da.Fill(Dt)
                    End Using
                End Using
            End Using
        Catch ex As Exception
            Fallo(pSql, ex)
        End Try
        Return Dt
    End Function

    ''' <summary>Select pCampos From pTabla [Where pFiltro] pOrden; a whole Select in pTabla is run as it is.</summary>
    Public Function LeerDatos(pTabla As String, pCampos As String, pFiltro As String, pOrden As String) As DataTable
        If pCampos.Trim.Length < 1 Then Return LeerLibre(pTabla)
        Dim wSql As String = "Select " & pCampos & " From " & pTabla
        If pFiltro.Trim.Length > 0 Then wSql &= " Where " & pFiltro
        Return LeerLibre(wSql & " " & pOrden)
    End Function

    ''' <summary>First column of the first row, Nothing when there is none.</summary>
    Public Function LeerUnDato(pTabla As String, pCampos As String, pFiltro As String) As Object
        Dim Dt As DataTable = LeerDatos(pTabla, pCampos, pFiltro, "")
        If Dt.Rows.Count < 1 Then Return Nothing
        Return Dt.Rows(0)(0)
    End Function

    Public Function WritDatos(pTabla As String, pCampos As String, pValores As String) As Boolean
        Return Ejecutar("Insert Into " & pTabla & " " & pCampos & " Values " & pValores)
    End Function

    ''' <summary>Update pTabla Set pValores Where pFiltro; a whole statement in pTabla is run as it is.</summary>
    Public Function UpdaDatos(pTabla As String, pValores As String, pFiltro As String) As Boolean
        If pValores.Trim.Length < 1 Then Return Ejecutar(pTabla)
        Dim wSql As String = "Update " & pTabla & " Set " & pValores
        If pFiltro.Trim.Length > 0 Then wSql &= " Where " & pFiltro
        Return Ejecutar(wSql)
    End Function

    ''' <summary>Delete From pTabla Where pFiltro; a whole Delete in pTabla is run as it is.</summary>
    Public Function DeltDatos(pTabla As String, pFiltro As String) As Boolean
        If pTabla.Trim.ToUpper.StartsWith("DELETE ") Then Return Ejecutar(pTabla)
        Dim wSql As String = "Delete From " & pTabla
        If pFiltro.Trim.Length > 0 Then wSql &= " Where " & pFiltro
        Return Ejecutar(wSql)
    End Function

End Class
