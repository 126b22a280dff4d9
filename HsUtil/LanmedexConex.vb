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
        FormasCerradas.Vigilar()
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
    ''' JalmeTo turns "+" into "||" for IBM i; SQL Server's Update ... From goes as UpdateFrom says;
    ''' a number run into a keyword ("C07Cod=1Order By"), two tokens for SQL Server, gets a space.
    ''' </summary>
    Private Shared Function Dialecto(pSql As String) As String
        If parCualMotor.Trim <> "2" Then Return pSql
        pSql = UpdateFrom(pSql)
        Dim Txt As String = "'(?:[^']|'')*'"
        pSql = Regex.Replace(pSql, Txt & "|\b\d+(?=(?:Order|Group|And|Or|Having|Union|Limit)\b)",
            Function(m) If(m.Value.StartsWith("'"), m.Value, m.Value & " "), RegexOptions.IgnoreCase)
        Dim Op As String = "(?:" & Txt & "|[\w.]+(?:\((?:[^()']|" & Txt & ")*\))?)"
        Dim DeTexto As String = "(?:^|\+\s*)(?:'|(?:[LR]?Trim|Left|Right|Substring|Upper|Lower|Replace)\()"
        ' A quoted text alone is matched too, so the search never starts inside one.
        Return Regex.Replace(pSql, Op & "(?:\s*\+\s*" & Op & ")+|" & Txt,
            Function(m) If(Not Regex.IsMatch(m.Value, "^" & Txt & "$") AndAlso Regex.IsMatch(m.Value, DeTexto, RegexOptions.IgnoreCase),
                           "Concat(" & Separar(m.Value) & ")", m.Value))
    End Function

    ''' <summary>
    ''' SQL Server's "Update t Set c = ... From a [Inner] Join b On ... [Where ...]" goes to MariaDB as
    ''' "Update a [Inner] Join b On ... Set x.c = ... [Where ...]", x being t's alias (or name) in the
    ''' From, so a column both tables have is not ambiguous; when t is not in the From it goes first,
    ''' "Update t, a ... Set t.c = ...", as SQL Server joins it.
    ''' </summary>
    Private Shared Function UpdateFrom(pSql As String) As String
        Dim m As Match = Regex.Match(pSql, "^\s*Update\s+([\w.]+)\s+Set\s", RegexOptions.IgnoreCase)
        If Not m.Success Then Return pSql
        ' Same text with quotes and parentheses filled with "#", so only their outside is searched.
        Dim Plano As New Text.StringBuilder
        Dim EnTexto As Boolean = False
        Dim Nivel As Integer = 0
        For Each c As Char In pSql
            If c = "'"c Then EnTexto = Not EnTexto
            If Not EnTexto And c = ")"c Then Nivel -= 1
            Plano.Append(If(EnTexto Or Nivel > 0 Or c = "'"c, "#"c, c))
            If Not EnTexto And c = "("c Then Nivel += 1
        Next
        Dim Desde As Match = New Regex("\bFrom\b", RegexOptions.IgnoreCase).Match(Plano.ToString, m.Index + m.Length)
        If Not Desde.Success Then Return pSql
        Dim Donde As Match = New Regex("\bWhere\b", RegexOptions.IgnoreCase).Match(Plano.ToString, Desde.Index)
        Dim Fin As Integer = If(Donde.Success, Donde.Index, pSql.Length)
        Dim Objetivo As String = m.Groups(1).Value
        Dim wAlias As String = ""
        For Each t As Match In Regex.Matches(Plano.ToString.Substring(Desde.Index + 4, Fin - Desde.Index - 4),
                "(?:^|\bJoin\b|,)\s*([\w.]+|\(#*\))(?:\s+(?:As\s+)?(?!(?:On|Inner|Left|Right|Full|Cross|Outer|Join|As)\b)(\w+))?", RegexOptions.IgnoreCase)
            If String.Equals(t.Groups(2).Value, Objetivo, StringComparison.OrdinalIgnoreCase) Then wAlias = Objetivo
            If wAlias = "" AndAlso String.Equals(t.Groups(1).Value.Split("."c).Last, Objetivo.Split("."c).Last, StringComparison.OrdinalIgnoreCase) Then
                wAlias = If(t.Groups(2).Success, t.Groups(2).Value, t.Groups(1).Value)
            End If
        Next
        ' Each "column =" of the Set, split at the commas outside parentheses, gets the alias.
        Dim Sets As New List(Of String)
        Dim Ini As Integer = m.Index + m.Length
        For i As Integer = Ini To Desde.Index
            If i = Desde.Index OrElse Plano(i) = ","c Then
                Sets.Add(Regex.Replace(pSql.Substring(Ini, i - Ini), "^(\s*)(\w+)(\s*=)", "$1" & If(wAlias = "", Objetivo, wAlias) & ".$2$3"))
                Ini = i + 1
            End If
        Next
        Return "Update " & If(wAlias = "", Objetivo & ", ", "") & pSql.Substring(Desde.Index + 4, Fin - Desde.Index - 4).Trim &
               " Set " & String.Join(",", Sets) & " " & pSql.Substring(Fin)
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

    ''' <summary>
    ''' The values of @p0, @p1... in the statement: named for engines 1 and 2; IBM i's OleDb takes them
    ''' by position, so there each mark becomes "?" and its value is added in the order the marks stand.
    ''' </summary>
    Private Shared Sub Parametros(pCmd As DbCommand, pParam() As Object)
        If pParam Is Nothing OrElse pParam.Length = 0 Then Return
        If parCualMotor.Trim = "1" Or parCualMotor.Trim = "2" Then
            For i As Integer = 0 To pParam.Length - 1
                Dim p As DbParameter = pCmd.CreateParameter
                p.ParameterName = "@p" & i
                p.Value = If(pParam(i), DBNull.Value)
                pCmd.Parameters.Add(p)
            Next
        Else
            pCmd.CommandText = Regex.Replace(pCmd.CommandText, "@p(\d+)\b",
                Function(m)
                    Dim p As DbParameter = pCmd.CreateParameter
                    p.Value = If(pParam(CInt(m.Groups(1).Value)), DBNull.Value)
                    pCmd.Parameters.Add(p)
                    Return "?"
                End Function)
        End If
    End Sub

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
    Private Function Ejecutar(pSql As String, pParam() As Object) As Boolean
        HayError = False : TxtError = ""
        Try
            Using Cnx As DbConnection = Abrir()
                Using Cmd As DbCommand = Cnx.CreateCommand
                    Cmd.CommandText = Dialecto(pSql)
                    Parametros(Cmd, pParam)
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
    Public Function LeerLibre(pSql As String, ParamArray pParam() As Object) As DataTable
        Dim Dt As New DataTable
        HayError = False : TxtError = ""
        Try
            Using Cnx As DbConnection = Abrir()
                Using Cmd As DbCommand = Cnx.CreateCommand
                    Cmd.CommandText = Dialecto(pSql)
                    Parametros(Cmd, pParam)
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
    Public Function LeerDatos(pTabla As String, pCampos As String, pFiltro As String, pOrden As String, ParamArray pParam() As Object) As DataTable
        If pCampos.Trim.Length < 1 Then Return LeerLibre(pTabla, pParam)
        Dim wSql As String = "Select " & pCampos & " From " & pTabla
        If pFiltro.Trim.Length > 0 Then wSql &= " Where " & pFiltro
        Return LeerLibre(wSql & " " & pOrden, pParam)
    End Function

    ''' <summary>First column of the first row, Nothing when there is none.</summary>
    Public Function LeerUnDato(pTabla As String, pCampos As String, pFiltro As String) As Object
        Dim Dt As DataTable = LeerDatos(pTabla, pCampos, pFiltro, "")
        If Dt.Rows.Count < 1 Then Return Nothing
        Return Dt.Rows(0)(0)
    End Function

    Public Function WritDatos(pTabla As String, pCampos As String, pValores As String, ParamArray pParam() As Object) As Boolean
        Return Ejecutar("Insert Into " & pTabla & " " & pCampos & " Values " & pValores, pParam)
    End Function

    ''' <summary>Update pTabla Set pValores Where pFiltro; a whole statement in pTabla is run as it is.</summary>
    Public Function UpdaDatos(pTabla As String, pValores As String, pFiltro As String, ParamArray pParam() As Object) As Boolean
        If pValores.Trim.Length < 1 Then Return Ejecutar(pTabla, pParam)
        Dim wSql As String = "Update " & pTabla & " Set " & pValores
        If pFiltro.Trim.Length > 0 Then wSql &= " Where " & pFiltro
        Return Ejecutar(wSql, pParam)
    End Function

    ''' <summary>Delete From pTabla Where pFiltro; a whole Delete in pTabla is run as it is.</summary>
    Public Function DeltDatos(pTabla As String, pFiltro As String, ParamArray pParam() As Object) As Boolean
        If pTabla.Trim.ToUpper.StartsWith("DELETE ") Then Return Ejecutar(pTabla, pParam)
        Dim wSql As String = "Delete From " & pTabla
        If pFiltro.Trim.Length > 0 Then wSql &= " Where " & pFiltro
        Return Ejecutar(wSql, pParam)
    End Function

    ''' <summary>
    ''' The separator swap of the programs' write methods, outside quoted text only: "," becomes "."
    ''' (a decimal comma) and ";" becomes the "," separator. Text inside quotes is kept as typed.
    ''' </summary>
    Public Shared Function Separadores(ByVal pValores As String) As String
        Dim sb As New System.Text.StringBuilder(pValores.Length)
        Dim enTexto As Boolean = False
        For Each c As Char In pValores
            Dim ch As Char = c
            If ch = "'"c Then
                enTexto = Not enTexto
            ElseIf Not enTexto Then
                If ch = ","c Then
                    ch = "."c
                ElseIf ch = ";"c Then
                    ch = ","c
                End If
            End If
            sb.Append(ch)
        Next
        Return sb.ToString
    End Function

End Class
