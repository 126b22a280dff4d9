''' <summary>
''' Holds one row of the Qt97Lic table in public U97 fields and moves it to and from the database
''' through the shared Conex. LeeReg reads every row ordered by U97Sys and loads only the first into
''' the fields. Graba_Reg inserts the fields, Modifica_Reg updates the row whose U97Sys matches, and
''' EliminaReg deletes it. Each builds its SQL text with quotes doubled by SqlTxt.
''' </summary>
Public Class clQ97Lic

#Region "Propiedades "
    Public Dt As DataTable = Nothing

    Public strTabla As String
    Public strCampos As String
    Public strValores As String
    Public strFiltro As String
    Public StrOrden As String

    Public Existe As Boolean = False
    Public IOerror As Boolean

    Public wFechaRef As Date = Date.Now
    Public wFechaHoy As String = ""
    '
    Public U97Sys As String = ""
    Public U97Srm As String = ""
    Public U97Stx As String = ""
    Public U97Dat As String = ""
    Public U97Cla As Integer = 0
    '
    Public U97Hoy As String = ""
    Public U97Nam As String = ""
    '
    Dim tQt97Lic As String = "Qt97Lic "
    '
#End Region

#Region "Inicializacion "

    Sub New()
        '
        If Conex.parCualMotor = "3" Then
            tQt97Lic = Conex.parUtil.Trim & "." & tQt97Lic
        End If
        '
        strTabla = tQt97Lic
        strCampos = "*"

        wFechaHoy = String.Format("{0:yyyy-MM-dd}", wFechaRef)
        '
    End Sub
#End Region

#Region "Leer Archivo"
    Sub LeeReg()
        '
        Existe = False
        '
        strTabla = tQt97Lic & "a "
        strCampos = "*"
        strFiltro = ""
        '
        StrOrden = "Order by U97Sys "
        '
        Dt = Conex.LeerDatos(strTabla, strCampos, strFiltro, StrOrden)
        '
        If Dt.Rows.Count > 0 Then Existe = True Else Return

        CargarRegistro(Dt.Rows(0))
        '
    End Sub

    ''' <summary>
    ''' CStr and CInt throw on DBNull, so each of these columns needs a value.
    ''' </summary>
    Sub CargarRegistro(ByRef dr As DataRow)
        '
        U97Sys = CStr(dr("U97Sys"))
        U97Srm = CStr(dr("U97Srm"))
        U97Stx = CStr(dr("U97Stx"))
        U97Dat = CStr(dr("U97Dat"))
        U97Cla = CInt(dr("U97Cla"))
        '
        U97Hoy = CStr(dr("U97Hoy"))
        U97Nam = CStr(dr("U97Nam"))

    End Sub

#End Region

#Region "Procedimientos del Encabezado "
    '
    Public Sub Graba_Reg()
        '
        U97Sys = U97Sys.Trim.ToUpper
        U97Srm = U97Srm.Trim
        '
        U97Nam = U97Nam.Trim  
        '
        strTabla = tQt97Lic
        strCampos = "(U97Sys, U97Srm, U97Stx, U97Dat, U97Cla, U97Hoy, U97Nam)"
        '
        strValores = "('" & SqlTxt(U97Sys) & "'; '" & SqlTxt(U97Srm) & "'; '" & SqlTxt(U97Stx) & "'; '" & SqlTxt(U97Dat) & "'; " & U97Cla & "; '" & SqlTxt(U97Hoy) & "'; '" & SqlTxt(U97Nam) & "')"
        '
        strValores = Replace(strValores, ",", ".")
        strValores = Replace(strValores, ";", ",")
        '
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
        '
    End Sub

    Public Sub Modifica_Reg()
        '
        strTabla = tQt97Lic
        ' The row is found by U97Sys alone; EliminaReg uses the same key.
        strFiltro = "U97Sys='" & SqlTxt(U97Sys) & "'"
                    

        strValores = "U97Srm = '" & SqlTxt(U97Srm) & "'; " & _
        "U97Stx = '" & SqlTxt(U97Stx) & "'; " & _
        "U97Dat = '" & SqlTxt(U97Dat) & "'; " & _
        "U97Cla = " & U97Cla & "; " & _
        "U97Hoy = '" & SqlTxt(U97Hoy) & "'; " & _
        "U97Nam = '" & SqlTxt(U97Nam) & "'"

        ' Same separator swap as Graba_Reg, applied to the SET list.
        strValores = Replace(strValores, ",", ".")
        strValores = Replace(strValores, ";", ",")
        '
        Modifica()
        '
    End Sub
    Public Sub Modifica()
        ' IOerror is reset first so the flag reflects only this update.
        IOerror = False
        '
        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)
        '
    End Sub
    Sub EliminaReg()

        strTabla = tQt97Lic
        strFiltro = "U97Sys='" & SqlTxt(U97Sys) & "'"
        '
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
        '
    End Sub

    ''' <summary>
    ''' Doubles single quotes so text can be embedded in '...' literals.
    ''' </summary>
    Private Function SqlTxt(pTxt As String) As String
        Return Replace(pTxt, "'", "''")
    End Function
#End Region

End Class
