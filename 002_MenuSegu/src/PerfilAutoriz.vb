Option Explicit On

Imports SaguComun

Public Class clPar02a
    ''' <summary>
    ''' Holds the result of the last LeeReg or LeeReg02y03 call, and each read replaces it. Only the
    ''' first row is copied into the P02a fields; any other rows stay here for the caller.
    ''' </summary>
    Public Dt02a As DataTable = Nothing
    Public strTabla As String
    Public strCampos As String
    Public strValores As String
    Public strFiltro As String
    Public StrOrden As String
    ''' <summary>
    ''' Only LeeReg sets this to true, and only when the query returned at least one row.
    ''' </summary>
    Public Existe As Boolean = False
    ''' <summary>
    ''' Receives whatever Conex returns from the insert, update or delete call. None of the reads
    ''' set it.
    ''' </summary>
    Public IOerror As Boolean
    ''' <summary>
    ''' When true, LeeReg and EliminaReg address only the row with P02aNro = 0 for the system. When
    ''' false, they address the numbered rows (P02aNro &gt; 0).
    ''' </summary>
    Public SoloSys As Boolean = True

    Public P02aSYS As String = ""
    Public P02aNro As Integer = 0
    Public P02aNam As String = ""
    Public P02aVal As String = ""

    Public P03SYS As String = ""
    ''' <summary>
    ''' Used only by LeeReg02y03, where a non-empty value restricts the joined Par03B rows to that
    ''' user.
    ''' </summary>
    Public P03User As String = ""

    ''' <summary>
    ''' Each table name ends in a space so it can be joined straight to an alias or a clause, e.g.
    ''' "Par02A " &amp; "a Left join".
    ''' </summary>
    Dim tPar02A As String = "Par02A "
    Dim tPar03A As String = "Par03A "
    Dim tPar03B As String = "Par03B "
    Dim tPar03C As String = "Par03C "

    ''' <summary>
    ''' If the Conex error flag is set, the constructor leaves early. The table names then stay
    ''' unqualified and strTabla and strCampos stay unset.
    ''' </summary>
    Public Sub New()
        If Conex.HayErrorSalir Then
            Exit Sub
        End If
        ' With engine 3, each name is qualified by Conex.parUtil, so parUtil "X" gives "X.Par02A
        ' ". Unlike clPar03a, no default is substituted here when parUtil is short.
        If Conex.parCualMotor = 3 Then
            tPar02A = Conex.parUtil.Trim() & "." & tPar02A
            tPar03A = Conex.parUtil.Trim() & "." & tPar03A
            tPar03B = Conex.parUtil.Trim() & "." & tPar03B
            tPar03C = Conex.parUtil.Trim() & "." & tPar03C
        End If
        strTabla = tPar02A
        strCampos = "*"
    End Sub

    ''' <summary>
    ''' Doubles each single quote so the text can sit inside a quoted SQL literal: O'Brien becomes
    ''' O''Brien. Every string value concatenated into a filter or value list below goes through
    ''' this.
    ''' </summary>
    Private Shared Function SqlTxt(ByVal s As String) As String
        Return Replace(s, "'", "''")
    End Function

    Public Sub LeeReg()
        If Conex.HayErrorSalir Then
            Existe = False : Exit Sub
        End If
        ' Cleared before the read so a lookup that finds nothing does not keep a true left by an
        ' earlier call.
        Existe = False

        strTabla = tPar02A
        ' The columns are trimmed in the query. P02SysNam joins system and name, so "AB" and
        ' "Name" give "AB - Name". CargarRegistro does not copy P02SysNam, so it exists only in
        ' Dt02a.
        strCampos = "Trim(P02aSYS) as P02aSYS, P02aNro, Trim(P02aNam) as P02aNam, Trim(P02aVal) as P02aVal,  
                     Trim(P02aSYS) + ' - ' + Trim(P02aNam) as P02SysNam "
        ' There are four filter cases. With an empty P02aSYS, every row with Nro 0 is read, one
        ' per system. With SYS "AB" and SoloSys, only that system's Nro 0 row is read. With
        ' SoloSys off and Nro 0, all numbered rows of AB are read. With SoloSys off and Nro 5,
        ' only row 5 is read.
        If P02aSYS.Length < 1 Then
            strFiltro = "P02aNro = 0"
        Else
            strFiltro = "P02aSYS = '" & SqlTxt(P02aSYS) & "'"
            If SoloSys Then
                strFiltro += " and P02aNro = 0"
            Else
                If P02aNro = 0 Then
                    strFiltro += " and P02aNro > 0 "
                Else
                    strFiltro += " and P02aNro = " & P02aNro
                End If
            End If
        End If
        StrOrden = "Order by P02aSYS, P02aNro "
        Dt02a = Conex.LeerDatos(strTabla, strCampos, strFiltro, StrOrden)
        ' Because of the ordering, the row loaded is the one with the lowest system and then the
        ' lowest number.
        If Dt02a.Rows.Count > 0 Then
            Existe = True
            Dim dr As DataRow = Dt02a.Rows(0)
            Call CargarRegistro(dr)
        End If
    End Sub

    ''' <summary>
    ''' Lists every numbered row of P02aSYS with its Par03B row left-joined by system and number.
    ''' The user condition goes into the ON clause rather than the WHERE clause. As a result, rows
    ''' with no Par03B entry for that user still appear, with null b columns. P03bRespNew is a
    ''' constant blank column added to each row. This method neither sets Existe nor loads the
    ''' fields.
    ''' </summary>
    Public Sub LeeReg02y03()
        strTabla = tPar02A & "a Left join " & tPar03B & "b On P03bSys=P02aSys and P03bNro=P02aNro "
        If P03User.Length > 0 Then
            strTabla += "and P03bUser='" & SqlTxt(P03User) & "' "
        End If
        strCampos = "a.*, b.*, ' ' as P03bRespNew "
        strFiltro = "P02aSys ='" & SqlTxt(P02aSYS) & "' and P02aNro>0"

        StrOrden = "Order by P02aNro"
        Dt02a = Conex.LeerDatos(strTabla, strCampos, strFiltro, StrOrden)
    End Sub

    ''' <summary>
    ''' Assigns each Object column to a typed field by implicit conversion, using the column names
    ''' produced by LeeReg. Null columns are not handled here.
    ''' </summary>
    Public Sub CargarRegistro(ByRef dr As DataRow)
        Me.P02aSYS = dr.Item("P02aSYS")
        Me.P02aNro = dr.Item("P02aNro")
        Me.P02aNam = dr.Item("P02aNam")
        Me.P02aVal = dr.Item("P02aVal")
    End Sub

    Public Sub GrabaReg()
        strTabla = tPar02A
        strCampos = "(P02aSYS, P02aNro, P02aNam, P02aVal)"
        ' Fields in the literal are separated by ";". The whole list then passes through
        ' Separadores before reaching Conex.WritDatos.
        strValores = "('" & SqlTxt(P02aSYS) & "'; " & P02aNro & "; '" & SqlTxt(P02aNam) & "'; '" & SqlTxt(P02aVal) & "')"   'la lista de valores conserva sus comas
        strValores = Separadores(strValores)
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub

    ''' <summary>
    ''' Rewrites only the name and value of the row keyed by P02aSYS and P02aNro. The key columns
    ''' themselves are never changed.
    ''' </summary>
    Public Sub UpdateReg()
        strTabla = tPar02A
        strFiltro = "P02aSYS = '" & SqlTxt(P02aSYS) & "' AND P02aNro = " & P02aNro
        strValores = "P02aNam = '" & SqlTxt(P02aNam) & "'; " & "P02aVal = '" & SqlTxt(P02aVal) & "'"
        strValores = Separadores(strValores)
        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub

    ''' <summary>
    ''' With SoloSys, only the Nro 0 row is removed. Otherwise a positive Nro removes that one row.
    ''' Nro 0 leaves the filter on the system alone, which deletes every row of that system, the Nro
    ''' 0 row included.
    ''' </summary>
    Public Sub EliminaReg()
        strTabla = tPar02A
        strFiltro = "P02aSYS = '" & SqlTxt(P02aSYS) & "'"
        If SoloSys Then
            strFiltro += " and P02aNro = 0"
        Else
            If P02aNro > 0 Then
                strFiltro += " and P02aNro = " & P02aNro
            End If
        End If
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
    End Sub
End Class

''' <summary>
''' Keeps one Par03A row (a user within a system) in its P03a fields, plus the P03c fields from a
''' joined Par03C row. It also builds the clPar03b, clPar03c and clPar05Fac objects for that user.
''' </summary>
Public Class clPar03a
    Public Dt03a As DataTable = Nothing
    Public strTabla As String
    Public strCampos As String
    Public strValores As String
    Public strFiltro As String
    Public StrOrden As String

    Public Wp03b As clPar03b = Nothing
    Public Wp03c As clPar03c = Nothing
    Public Wp05f As clPar05Fac = Nothing

    ''' <summary>
    ''' Rows found in Dt03a by the last Ubicar_En_Dt call.
    ''' </summary>
    Private wr() As DataRow = Nothing

    Public Existe As Boolean = False
    Public IOerror As Boolean

    ''' <summary>
    ''' Fixed when the object is created. wFechaHoy holds it as four-digit year, month and day
    ''' joined by hyphens.
    ''' </summary>
    Public wFechaRef As DateTime = DateTime.Now
    Public wFechaHoy As String = ""

    Public P03aSYS As String = ""
    Public P03aUser As String = ""
    Public P03aClave As String = ""
    Public P03aNombre As String = ""
    Public P03aUbica As String = " "
    ''' <summary>
    ''' The default is 9. The BuscaPar methods read the dependent tables only when this level is
    ''' above 2.
    ''' </summary>
    Public P03aNIV As Integer = 9
    Public P03aSIT As String = "A"
    Public P03aDias As Integer = 0

    Public P03aFEHInc As String = " "
    Public P03aFEHChg As String = " "
    Public P03aFEHExp As String = " "
    Public P03aFEHUso As String = " "
    Public P03aIP As String = " "

    Public P03cSYS As String = ""
    Public P03cUser As String = ""
    Public P03cCia As Integer = 0
    Public P03cSuc As Integer = 0
    Public P03cDiv As Integer = 0
    Public P03cCaj As String = " "
    Public P03cCod As Integer = 0
    Public P03cFehInc As String = " "

    Dim tPar03A As String = "Par03A "
    Dim tPar03B As String = "Par03B "
    Dim tPar03C As String = "Par03C "

    ''' <summary>
    ''' LeeReg copies the key, the change date and the IP here right after loading, so a caller can
    ''' later compare the edited fields against what was read.
    ''' </summary>
    Public SavP03aClave As String = " "
    Public SavP03aFEHChg As String = " "
    Public SavP03aIP As String = " "


    Public Sub New()
        If Conex.HayErrorSalir Then
            Exit Sub
        End If
        Call Nombre_Tablas()
        strTabla = tPar03A
        strCampos = "*"

        wFechaHoy = String.Format("{0:yyyy-MM-dd}", wFechaRef)
    End Sub

    Private Shared Function SqlTxt(ByVal s As String) As String
        Return Replace(s, "'", "''")
    End Function

    Public Sub LeeReg()
        'Par03aFehInc , Par03aFehChg , Par03aFehExp , Par03aFehUSo
        Call Nombre_Tablas()
        If Conex.HayErrorSalir Then
            Existe = False : Exit Sub
        End If

        ' Trimming makes an all-blank value count as empty in the Length checks below.
        P03aSYS = P03aSYS.Trim()
        P03aUser = P03aUser.Trim()

        Existe = False

        ' The left join keeps users that have no Par03C row; their b columns come back null. A
        ' user with several Par03C rows returns several rows, ordered by company, branch and
        ' division, and only the first is loaded.
        strTabla = tPar03A & "a Left Join " & tPar03C & "b " &
                      "ON P03cSYS = P03aSYS and P03cUSER = P03aUSER"

        strCampos = "Trim(P03aSYS) as P03aSYS, Trim(P03aUSER) as P03aUSER, Trim(P03aCLAVE) as P03aCLAVE, " &
                      "Trim(P03aNOMBRE) as P03aNOMBRE, Trim(P03aUBICA) as P03aUBICA, " &
                      "P03aNIV, P03aSIT, P03aDIAS, P03aFEHINC, P03aFEHCHG, P03aFEHEXP, " &
                      "P03aFEHUSO, P03aIP, b.* "

        strFiltro = ""
        If P03aSYS.Length > 0 Then
            strFiltro += " AND P03aSYS = '" & SqlTxt(P03aSYS) & "'"
        End If
        If P03aUser.Length > 0 Then
            strFiltro += " AND P03aUSER = '" & SqlTxt(P03aUser) & "'"
        End If
        If P03aClave.Length > 0 Then
            strFiltro += " AND P03aClave = '" & SqlTxt(P03aClave) & "'"
        End If
        ' Each condition starts with the five characters " AND ", so removing them gives e.g.
        ' "P03aSYS = 'X' AND P03aUSER = 'U'". When no field is set, the filter stays empty.
        If strFiltro.Length > 5 Then
            strFiltro = strFiltro.Remove(0, 5)
        End If

        StrOrden = "Order by P03aSYS, P03aUSER, P03cCIA, P03cSUC, P03cDIV "
        Dt03a = Conex.LeerDatos(strTabla, strCampos, strFiltro, StrOrden)
        If Dt03a.Rows.Count > 0 Then
            Existe = True
            Dim dr As DataRow = Dt03a.Rows(0)
            Call CargarRegistro(dr)

            SavP03aClave = P03aClave
            SavP03aFEHChg = P03aFEHChg
            SavP03aIP = P03aIP
        End If
    End Sub

    ''' <summary>
    ''' Search for listing: SYS must match exactly, while user and name match as substrings through
    ''' LIKE. It fills Dt03a and Existe only and loads no fields. " And " is also five characters,
    ''' so the same Remove(0, 5) applies.
    ''' </summary>
    Public Sub Lee_Par03a()
        'Par03aFehInc , Par03aFehChg , Par03aFehExp , Par03aFehUSo
        Call Nombre_Tablas()
        Existe = False

        strTabla = tPar03A
        strCampos = "*"

        strFiltro = ""
        If P03aSYS.Length > 0 Then
            strFiltro = " And P03aSYS = '" & SqlTxt(P03aSYS) & "'"
        End If
        If P03aUser.Length > 0 Then
            strFiltro += " And P03aUSER Like '%" & SqlTxt(P03aUser) & "%'"
        End If
        If P03aNombre.Length > 0 Then
            strFiltro += " And P03aNOMBRE Like '%" & SqlTxt(P03aNombre) & "%'"
        End If
        If strFiltro.Length > 5 Then
            strFiltro = strFiltro.Remove(0, 5)
        End If

        StrOrden = "Order by P03aSYS, P03aUSER "
        Dt03a = Conex.LeerDatos(strTabla, strCampos, strFiltro, StrOrden)
        If Dt03a.Rows.Count > 0 Then
            Existe = True
        End If
    End Sub

    ''' <summary>
    ''' The P03a columns must be present. The P03c columns are read inside Try because they are null
    ''' when the join found no Par03C row, and absent when the row comes from the single-table
    ''' Lee_Par03a result. Any failure resets all six, even those already read, with P03cCaj set to
    ''' "0".
    ''' </summary>
    Public Sub CargarRegistro(ByRef dr As DataRow)
        P03aSYS = dr.Item("P03aSYS")
        P03aUser = dr.Item("P03aUSER")
        P03aClave = dr.Item("P03aCLAVE")
        P03aNombre = dr.Item("P03aNOMBRE")
        P03aUbica = dr.Item("P03aUBICA")

        P03aNIV = dr.Item("P03aNIV")
        P03aSIT = dr.Item("P03aSIT")
        P03aDias = dr.Item("P03aDIAS")

        P03aFEHInc = dr.Item("P03aFEHINC")
        P03aFEHChg = dr.Item("P03aFEHCHG")
        P03aFEHExp = dr.Item("P03aFEHEXP")
        P03aFEHUso = dr.Item("P03aFEHUSO")
        P03aIP = dr.Item("P03aIP")

        Try
            P03cCia = dr.Item("P03cCia")
            P03cSuc = dr.Item("P03cSuc")
            P03cDiv = dr.Item("P03cDiv")
            P03cCaj = dr.Item("P03cCaj")
            P03cCod = dr.Item("P03cCod")
            P03cFehInc = dr.Item("P03cFehInc")
        Catch ex As Exception
            P03cCia = 0
            P03cSuc = 0
            P03cDiv = 0
            P03cCaj = "0"
            P03cCod = 0
            P03cFehInc = " "
        End Try

    End Sub

    ''' <summary>
    ''' Sets creation, change and last-use dates to Conex.FechaHoy. It then cuts the text fields to
    ''' 6, 20, 20, 40 and 50 characters before the insert. P03aClave is not shortened.
    ''' </summary>
    Public Sub GrabaReg()
        P03aFEHInc = Conex.FechaHoy
        P03aFEHChg = Conex.FechaHoy
        P03aFEHUso = Conex.FechaHoy

        If P03aSYS.Length > 6 Then
            P03aSYS = P03aSYS.Substring(0, 6)
        End If
        ' For example, a 25-character user name keeps only its first 20 characters.
        If P03aUser.Length > 20 Then
            P03aUser = P03aUser.Substring(0, 20)
        End If
        If P03aNombre.Length > 20 Then
            P03aNombre = P03aNombre.Substring(0, 20)
        End If
        If P03aUbica.Length > 40 Then
            P03aUbica = P03aUbica.Substring(0, 40)
        End If
        If P03aIP.Length > 50 Then
            P03aIP = P03aIP.Substring(0, 50)
        End If

        strTabla = tPar03A
        strCampos = "(P03aSYS, P03aUSER, P03aCLAVE, P03aNOMBRE, P03aUBICA, P03aNIV, P03aSIT, P03aDIAS, P03aFEHINC, P03aFEHCHG, P03aFEHEXP, P03aFEHUSO, P03aIP)"
        strValores = "('" & SqlTxt(P03aSYS) & "'; '" & SqlTxt(P03aUser) & "'; '" & SqlTxt(P03aClave) & "'; '" & SqlTxt(P03aNombre) & "'; '" & SqlTxt(P03aUbica) & "'; " &
                        P03aNIV & "; '" & SqlTxt(P03aSIT) & "'; " & P03aDias & "; " &
                        "'" & SqlTxt(P03aFEHInc) & "'; '" & SqlTxt(P03aFEHChg) & "'; '" & SqlTxt(P03aFEHExp) & "'; '" & SqlTxt(P03aFEHUso) & "'; '" & SqlTxt(P03aIP) & "')"
        strValores = Separadores(strValores)
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub

    ''' <summary>
    ''' Builds the full SET list and hands it to UpdateReg, which adds the table, the SYS+USER key
    ''' filter and Separadores. The key columns themselves are not updated.
    ''' </summary>
    Public Sub UpdateRegTodo()
        strValores = "P03aCLAVE='" & SqlTxt(P03aClave) & "'; P03aNOMBRE='" & SqlTxt(P03aNombre) & "'; " &
                        "P03aUBICA='" & SqlTxt(P03aUbica) & "'; " &
                        "P03aNIV=" & P03aNIV & "; p03aSIT='" & SqlTxt(P03aSIT) & "'; " &
                        "P03aDIAS=" & P03aDias & "; " &
                        "P03aFEHINC='" & SqlTxt(P03aFEHInc) & "'; " &
                        "P03aFEHCHG='" & SqlTxt(P03aFEHChg) & "'; " &
                        "P03aFEHEXP='" & SqlTxt(P03aFEHExp) & "'; " &
                        "P03aFEHUSO='" & SqlTxt(P03aFEHUso) & "'; " &
                        "P03aIP='" & SqlTxt(P03aIP) & "'"

        UpdateReg()
    End Sub

    ''' <summary>
    ''' The last-use date comes from wFechaHoy, the date taken when this object was created, not
    ''' from Conex.FechaHoy.
    ''' </summary>
    Public Sub UpdateRegValClave()
        strValores = "P03aCLAVE = '" & SqlTxt(P03aClave) & "'; P03aFEHUSO = '" & SqlTxt(wFechaHoy) & "'; " & "P03aIP = '" & SqlTxt(P03aIP) & "'"

        UpdateReg()
    End Sub

    ''' <summary>
    ''' Expects strValores already filled by UpdateRegTodo or UpdateRegValClave. A direct call sends
    ''' whatever strValores currently holds.
    ''' </summary>
    Public Sub UpdateReg()
        strTabla = tPar03A
        strFiltro = "P03aSYS='" & SqlTxt(P03aSYS) & "' AND P03aUSER='" & SqlTxt(P03aUser) & "'"

        strValores = Separadores(strValores)
        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub

    ''' <summary>
    ''' Removes the user's Par03A row only. This method does not touch Par03B or Par03C.
    ''' </summary>
    Public Sub EliminaReg()
        strTabla = tPar03A
        strFiltro = "P03aSYS='" & SqlTxt(P03aSYS) & "' AND P03aUSER='" & SqlTxt(P03aUser) & "'"
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
    End Sub

    ''' <summary>
    ''' A new object always replaces Wp03b. For levels 0 to 2 the caller therefore gets an unread
    ''' object with Existe false.
    ''' </summary>
    Public Sub BuscaPar03b()
        Wp03b = New clPar03b()
        If P03aNIV > 2 Then
            Wp03b.P03bSYS = Me.P03aSYS
            Wp03b.P03bUser = Me.P03aUser
            Wp03b.LeeReg()
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as BuscaPar03b, for Par03C: the object is always replaced but read only when
    ''' the level is above 2.
    ''' </summary>
    Public Sub BuscaPar03c()
        Wp03c = New clPar03c()
        If P03aNIV > 2 Then
            Wp03c.P03cSYS = Me.P03aSYS
            Wp03c.P03cUser = Me.P03aUser
            Wp03c.LeeReg()
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for clPar05Fac, passing system and user as P05Sys and P05Usr.
    ''' </summary>
    Public Sub BuscaPar05f()
        Wp05f = New clPar05Fac
        If P03aNIV > 2 Then
            Wp05f.P05Sys = Me.P03aSYS
            Wp05f.P05Usr = Me.P03aUser
            Wp05f.LeeReg()
        End If
    End Sub

    ''' <summary>
    ''' Resolves the host's address list. IP5 ends up holding the highest-positioned entry among the
    ''' second to fifth addresses that exist. With three addresses IP5 is the third; with one
    ''' address IP5 stays empty and the result is "(host)+()".
    ''' </summary>
    Public Sub DameIP()
        Dim IP1 As String = "" : Dim IP2 As String = "" : Dim IP3 As String = ""
        Dim ip4 As String = "" : Dim IP5 As String = "" : Dim IP6 As String = ""
        Dim IP7 As String = "" : Dim IP8 As String = ""
        Dim IPnam As String = System.Net.Dns.GetHostName()
        Dim heIP As System.Net.IPHostEntry = System.Net.Dns.GetHostEntry(IPnam)
        IP8 = heIP.AddressList.Length
        IP1 = heIP.AddressList(0).ToString()
        If IP8 >= 2 Then
            IP2 = heIP.AddressList(1).ToString()
            IP5 = IP2
        End If
        If IP8 >= 3 Then
            IP3 = heIP.AddressList(2).ToString()
            IP5 = IP3
        End If
        If IP8 >= 4 Then
            ip4 = heIP.AddressList(3).ToString()
            IP5 = ip4
        End If
        If IP8 >= 5 Then
            IP5 = heIP.AddressList(4).ToString()
        End If
        If IP8 >= 6 Then
            IP6 = heIP.AddressList(5).ToString()
        End If
        If IP8 >= 7 Then
            IP7 = heIP.AddressList(6).ToString()
        End If

        ' The result has the form "(host)+(address)" and is cut to 50 characters, the same width
        ' GrabaReg allows for P03aIP.
        P03aIP = "(" & IPnam.Trim() & ")+(" & IP5.Trim() & ")"
        If P03aIP.Length > 50 Then
            P03aIP = P03aIP.Substring(0, 50)
        End If

    End Sub

    ''' <summary>
    ''' Filters the Dt03a already in memory with DataTable.Select, without a database call. Dt03a
    ''' must first be filled by LeeReg or Lee_Par03a. Only the first match is loaded.
    ''' </summary>
    Public Sub Ubicar_En_Dt(pSys As String, pUsr As String)
        Existe = False
        strFiltro = "P03aSYS = '" & SqlTxt(pSys) & "' And P03aUSER = '" & SqlTxt(pUsr) & "'"
        wr = Dt03a.Select(strFiltro)
        If wr.Count > 0 Then
            Existe = True
            Call CargarRegistro(wr(0))
        End If
    End Sub

    ''' <summary>
    ''' Resets the bare names first so repeated calls never stack prefixes like "U.U.Par03A ". For
    ''' engine 3, a parUtil shorter than three characters is replaced by a fixed value. That value
    ''' is written back into Conex.parUtil, so other classes that read it afterwards see it too.
    ''' </summary>
    Private Sub Nombre_Tablas()
        tPar03A = "Par03A "
        tPar03B = "Par03B "
        tPar03C = "Par03C "

        If Conex.parCualMotor = 3 Then
            If Conex.parUtil.Length < 3 Then
                Conex.parUtil = "HUTILBO"
            End If
            tPar03A = Conex.parUtil.Trim() & "." & tPar03A
            tPar03B = Conex.parUtil.Trim() & "." & tPar03B
            tPar03C = Conex.parUtil.Trim() & "." & tPar03C
        End If
    End Sub
End Class

''' <summary>
''' Keeps Par03B rows keyed by system, user and number, each holding a response in P03bRESP. Unlike
''' the other classes, its SQL strings are private.
''' </summary>
Public Class clPar03b
    Public Dt03b As DataTable = Nothing

    Public Existe As Boolean = False
    Public IOerror As Boolean

    Public P03bSYS As String = ""
    Public P03bUser As String = ""
    Public P03bNRO As Integer = 0
    Public P03bRESP As String = " "

    Private strTabla As String
    Private strCampos As String
    Private strValores As String
    Private strFiltro As String
    Private strOrden As String

    Dim tPar03A As String = "Par03A "
    Dim tPar03B As String = "Par03B "
    Dim tPar03C As String = "Par03C "

    ''' <summary>
    ''' Unlike the other constructors, this one does not check Conex.HayErrorSalir.
    ''' </summary>
    Public Sub New()
        If Conex.parCualMotor = 3 Then
            tPar03A = Conex.parUtil.Trim() & "." & tPar03A
            tPar03B = Conex.parUtil.Trim() & "." & tPar03B
            tPar03C = Conex.parUtil.Trim() & "." & tPar03C
        End If
    End Sub

    Private Shared Function SqlTxt(ByVal s As String) As String
        Return Replace(s, "'", "''")
    End Function

    ''' <summary>
    ''' With P03bNRO at 0, every number for the user is read and the first is loaded. Loading
    ''' overwrites P03bNRO with that row's number, so a second call filters on that single number.
    ''' </summary>
    Public Sub LeeReg()
        Existe = False
        strTabla = tPar03B
        strCampos = "*"
        strFiltro = "P03bSYS='" & SqlTxt(P03bSYS) & "' AND P03bUSER='" & SqlTxt(P03bUser) & "'"

        If P03bNRO > 0 Then
            strFiltro += " AND P03BNRO=" & P03bNRO
        End If
        strOrden = "Order by P03bSYS, P03bUSER, P03bNRO"
        Dt03b = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt03b.Rows.Count > 0 Then
            Existe = True
            Dim dr As DataRow = Dt03b.Rows(0)
            P03bSYS = dr.Item("P03bSYS")
            P03bUser = dr.Item("P03bUSER")
            P03bNRO = dr.Item("P03bNRO")
            P03bRESP = dr.Item("P03bRESP")
        End If
    End Sub

    Public Sub GrabaReg()
        strTabla = tPar03B
        strCampos = "(P03bSYS, P03bUSER, P03bNRO, P03bRESP)"
        strValores = "('" & SqlTxt(P03bSYS) & "'; '" & SqlTxt(P03bUser) & "'; " & P03bNRO &
                      "; '" & SqlTxt(P03bRESP) & "')"
        strValores = Separadores(strValores)
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub

    ''' <summary>
    ''' Changes only the response of the row whose number matches exactly. P03bNRO 0 matches only a
    ''' row numbered 0.
    ''' </summary>
    Public Sub UpdateReg()
        strTabla = tPar03B
        strValores = "P03bRESP='" & SqlTxt(P03bRESP) & "'"
        strFiltro = "P03bSYS='" & SqlTxt(P03bSYS) & "' AND P03bUSER='" & SqlTxt(P03bUser) & "' AND P03BNRO=" & P03bNRO

        strValores = Separadores(strValores)
        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub

    ''' <summary>
    ''' With P03bNRO at 0, the filter has no number, so every row of that user in the system is
    ''' deleted.
    ''' </summary>
    Public Sub EliminaReg()
        strTabla = tPar03B
        strFiltro = "P03bSYS='" & SqlTxt(P03bSYS) & "' AND P03bUSER='" & SqlTxt(P03bUser) & "'"
        If P03bNRO > 0 Then
            strFiltro += " AND P03BNRO=" & P03bNRO
        End If
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
    End Sub
End Class
