' Reads, inserts, updates and deletes rows of the Par51IBM table through the shared Conex,
' building SQL text from its public P51 fields. LeeReg filters on whichever of P51Prog, P51Situ
' and P51Sys are non-empty, then loads the first row into the fields via CargarRegistro. The write
' methods use those same fields as values or keys. GrabaReg stamps operator, date and time through
' PonAuditoria and, once the insert succeeds, starts an external program with the connection's
' user, password and route.
Imports System.Diagnostics
Public Class clPar51IBM

#Region "Propiedades "
    Public Dt51i As DataTable = Nothing
    Public strTabla As String
    Public strCampos As String
    Public strValores As String
    Public strFiltro As String
    Public StrOrden As String
    Public TxtError As String = ""
    Public Existe As Boolean = False
    Public IOerror As Boolean
    '
    Public wFechaRef As Date = Date.Now
    Public wFechaHoy As String = ""
    '
    Public P51Prog As String = ""
    Public P51Situ As String = ""
    Public P51Sys As String = ""
    '
    Public P51Ide As Integer = 0
    Public P51Cia As Integer = 0
    Public P51Age As Integer = 0
    Public P51Clt As Integer = 0
    Public P51Que As Integer = 0
    Public P51Fac As Integer = 0
    Public P51Des As String = "0001-01-01"
    Public P51Has As String = "0001-01-01"
    '
    Public P51Feh As String = " "
    Public P51Hor As String = "00:00:00"
    Public P51Oper As String = " "
    '   
    Dim tPar51i As String = "Par51IBM "
    '
    Public SavP51Sys As String = " "
    Public SavP51Des As String = " "
    Public SavP51Hor As String = " "

#End Region

#Region "Inicializacion "

    Sub New()

        ' After a refused login the constructor stops here, leaving strTabla and wFechaHoy unset;
        ' LeeReg checks the same flag.
        If Conex.HayErrorSalir Then Return
        '
        If Conex.parCualMotor = 3 Then tPar51i = "HUTILBO." & tPar51i

        strTabla = tPar51i
        strCampos = "*"

        wFechaHoy = String.Format("{0:yyyy-MM-dd}", wFechaRef)
        '
    End Sub
#End Region

#Region " Leer Archivo utilizando Sql "

    Sub LeeReg()
        '
        If Conex.HayErrorSalir Then Existe = False : Return
        '
        P51Prog = P51Prog.Trim
        P51Situ = P51Situ.Trim
        '
        Existe = False
        '
        strTabla = tPar51i & "a "
        strCampos = "a.* "
        '
        strFiltro = ""
        '
        If P51Prog.Length > 0 Then  'Parametros 
            ' Each present key adds " AND ..." with its quotes doubled by SqlTxt; an empty key
            ' adds no condition.
            strFiltro += " AND P51Prog = '" & SqlTxt(P51Prog) & "'"
        End If
        '
        If P51Situ.Length > 0 Then  'Parametros 
            strFiltro += " AND P51Situ = '" & SqlTxt(P51Situ) & "'"
        End If
        '
        If P51Sys.Length > 0 Then  'Parametros 
            strFiltro += " AND P51Sys = '" & SqlTxt(P51Sys) & "'"
        End If
        '
        If strFiltro.Length > 5 Then strFiltro = strFiltro.Remove(0, 5)
        '
        StrOrden = "Order by P51Prog, P51Situ, P51Feh, P51Hor "
        '
        Dt51i = Conex.LeerDatos(strTabla, strCampos, strFiltro, StrOrden)
        '
        If Dt51i.Rows.Count > 0 Then Existe = True Else Return
        '
        CargarRegistro(Dt51i.Rows(0))
        '
    End Sub
    ''' <summary>
    ''' Each column goes through CStr or CInt, which throw on DBNull, so every one of these columns
    ''' needs a value.
    ''' </summary>
    Sub CargarRegistro(ByRef dr As DataRow)
        '
        P51Prog = CStr(dr("P51Prog"))
        P51Situ = CStr(dr("P51Situ"))
        P51Sys = CStr(dr("P51Sys"))
        '
        P51Ide = CInt(dr("P51Ide"))
        P51Cia = CInt(dr("P51Cia"))
        P51Age = CInt(dr("P51Age"))
        P51Clt = CInt(dr("P51Clt"))
        P51Que = CInt(dr("P51Que"))
        P51Fac = CInt(dr("P51Fac"))
        P51Des = CStr(dr("P51Des"))
        P51Has = CStr(dr("P51Has"))
        '
        P51Feh = CStr(dr("P51Feh"))
        P51Hor = CStr(dr("P51Hor"))
        P51Oper = CStr(dr("P51Oper"))
        '
    End Sub

#End Region

#Region " Actualizar Archivo "
    Sub GrabaReg()
        '
        PonAuditoria()
        '
        strTabla = tPar51i
        strCampos = "(P51Prog, P51Situ, P51Sys, P51Ide, P51Cia, P51Age, P51Clt, P51Que, P51Fac, P51Des, P51Has, P51Feh, P51Hor, P51Oper)"

        ' Values are joined with ';' instead of ','. Outside quoted text every comma becomes a
        ' point, and only then do the ';' become the real separators. For example, ('A'; 1,5)
        ' becomes ('A', 1.5).
        strValores = "('" & SqlTxt(P51Prog) & "'; '" & SqlTxt(P51Situ) & "'; '" & SqlTxt(P51Sys) & "'; " & P51Ide & "; " & P51Cia & "; " & P51Age & "; " & P51Clt & "; " & P51Que & "; " & P51Fac & "; '" & SqlTxt(P51Des) & "'; '" & SqlTxt(P51Has) & "'; '" & SqlTxt(P51Feh) & "'; '" & SqlTxt(P51Hor) & "'; '" & SqlTxt(P51Oper) & "')"

        strValores = Separadores(strValores)
        '
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
        ' The external program starts only when WritDatos reports no error.
        If IOerror = False Then Ejecutar_Programa()

    End Sub
    ''' <summary>
    ''' The new status is taken from P51Situ. UpdateReg then sets its own filter from the program,
    ''' date, time and numeric fields, so those must still hold the values of the row to change.
    ''' </summary>
    Sub UpdateReg_Status()
        '
        strTabla = tPar51i
        strFiltro = "P51Prog='" & SqlTxt(P51Prog) & "' AND P51Situ='" & SqlTxt(P51Situ) & "'"
        strValores = "P51Situ = '" & SqlTxt(P51Situ) & "'"
        UpdateReg()
        '
    End Sub
    Sub UpdateReg()
        '
        strTabla = tPar51i
        strFiltro = "P51Prog = '" & SqlTxt(P51Prog) & "' And P51Feh  = '" & SqlTxt(P51Feh) & "' And P51Hor  = '" & SqlTxt(P51Hor) & "' And P51Ide  = " & P51Ide & " And P51Cia  = " & P51Cia & " And P51Age  = " & P51Age & " And P51Clt  = " & P51Clt & " And P51Que  = " & P51Que & " And P51Fac  = " & P51Fac & " "

        ' strValores must already hold the SET text. It goes through Separadores just like the
        ' insert values.
        strValores = Separadores(strValores)

        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)

    End Sub
    Sub EliminaReg()
        '
        strTabla = tPar51i
        strFiltro = "P51Prog = '" & SqlTxt(P51Prog) & "'; And P51Situ = '" & SqlTxt(P51Situ) & "'; And P51Feh  = '" & SqlTxt(P51Feh) & "'; And P51Hor  = '" & SqlTxt(P51Hor) & "'; And P51Ide  = " & P51Ide & "; And P51Cia  = " & P51Cia & "; And P51Age  = " & P51Age & "; And P51Clt  = " & P51Clt & "; And P51Que  = " & P51Que & "; And P51Fac  = " & P51Fac & " "
        ' Rows are removed by program and status alone, so every row sharing both values is
        ' deleted.
        strFiltro = "P51Prog='" & SqlTxt(P51Prog) & "' AND P51Situ='" & SqlTxt(P51Situ) & "'"
        '
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
        '
    End Sub

    ''' <summary>
    ''' Doubles single quotes so text can sit inside '...' literals; it's becomes it''s.
    ''' </summary>
    Private Function SqlTxt(pTxt As String) As String
        Return Replace(pTxt, "'", "''")
    End Function
#End Region

#Region " Ejecucion de Programas "

    Sub Ejecutar_Programa()
        '
        Dim strUser = Conex.parUsuario.Trim
        Dim strPwrd = Conex.parPassword.Trim
        Dim strRuta = Conex.parRutaMotor.Trim
        '
        Dim Pinfo As ProcessStartInfo = New ProcessStartInfo()
        '
        Pinfo.FileName = "ExeIBM.exe"
        ' User, password and route are passed as three space-separated arguments, in that order.
        Pinfo.Arguments = strUser & " " & strPwrd & " " & strRuta
        '
        Process.Start(Pinfo)

    End Sub

#End Region

#Region "Modificar Auditoria"

    Sub PonAuditoria()

        ' The operator name comes from the logged-in user held by SegLanmedex and is cut to 20
        ' characters.
        P51Oper = SegLanmedex.Wp03a.P03aNombre.Trim
        If P51Oper.Length > 20 Then P51Oper = P51Oper.Substring(0, 20)
        '
        P51Feh = Conex.FechaHoy
        '
        P51Hor = TimeOfDay.ToString("HH:mm:ss")   'Necesito: HH:mm:ss   5:52:29 PM
        ' HH:mm:ss already yields 8 characters; the cut only guards the column width.
        If P51Hor.Length > 8 Then P51Hor = P51Hor.Substring(0, 8)

    End Sub

#End Region

End Class
