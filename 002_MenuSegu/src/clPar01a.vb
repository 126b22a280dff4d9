' Reads, writes, updates, deletes and copies parameter records keyed by system and motor. The
' records live in the Par01A table, or in Par01P in test mode, and all database work goes through
' the shared Conex object. The class also checks a caller's version against the stored one. A read
' sets strFiltro, then LeeReg_Comun puts the matching rows into Dt01a, and CargarRegistro copies
' the first row into the public P01 fields. The write methods build their SQL text from those same
' fields, so a read, or filling the fields by hand, must come before GrabaReg, UpdateReg,
' EliminaReg or Verifica_Version. Existe, TxtError, HayError and IOerror report the last call, and
' the str fields are scratch that each method overwrites.
Option Explicit On

Imports SaguComun

Public Class clPar01a

    ''' <summary>
    ''' Holds every row returned by the last LeeReg_Comun. Ubicar_En_Dt and CopiaReg search it in
    ''' memory instead of querying again.
    ''' </summary>
    Public Dt01a As DataTable = Nothing
    ''' <summary>
    ''' Scratch result of the in-memory Select in Ubicar_En_Dt.
    ''' </summary>
    Dim wr1() As DataRow
    Public strTabla As String
    Public strCampos As String
    Public strValores As String
    Public strFiltro As String
    Public StrOrden As String
    Public TxtError As String = ""
    Public HayError As Boolean = False
    Public Existe As Boolean = False
    Public Modo_Prueba As Boolean = False
    ''' <summary>
    ''' Holds whatever the last WritDatos, UpdaDatos or DeltDatos call returned.
    ''' </summary>
    Public IOerror As Boolean
    ''' <summary>
    ''' The P01 fields map one to one onto the table's columns, in the same order GrabaReg writes
    ''' them. They start as " ", except P01QMotor "1" and P01Break 0, until a read or
    ''' Montar_Txt_En_Par01 fills them.
    ''' </summary>
    Public P01aSYS As String = " "
    Public P01aNam As String = " "
    Public P01Version As String = " "
    Public P01QMotor As String = "1"
    Public P01RMotor As String = " "
    Public P01BDatos As String = " "
    Public P01AUser As String = " "
    Public P01Passw As String = " "
    Public P01IpRemot As String = " "
    Public P01IpLocal As String = " "
    Public P01IpBasel As String = " "
    Public P01LUtiD As String = " "
    Public P01LConD As String = " "
    Public P01LInvD As String = " "
    Public P01LCxcD As String = " "
    Public P01LCxpD As String = " "
    Public P01LCajD As String = " "
    Public P01LAfiD As String = " "
    Public P01LNomD As String = " "
    Public P01LUtiO As String = " "
    Public P01LConO As String = " "
    Public P01LInvO As String = " "
    Public P01LCxcO As String = " "
    Public P01LCxpO As String = " "
    Public P01LCajO As String = " "
    Public P01LAfiO As String = " "
    Public P01LNomO As String = " "
    Public P01EMail1 As String = " "
    Public P01EDomi1 As String = " "
    Public P01EMail2 As String = " "
    Public P01EDomi2 As String = " "
    Public P01EPassw As String = " "
    Public P01EPuert As String = " "
    Public P01EHost As String = " "
    Public P01ALogo As String = " "
    Public P01St1 As String = " "
    Public P01St2 As String = " "
    Public P01Break As Integer = 0
    Public P01FehMod As String = " "

    ''' <summary>
    ''' Active table name, used by every read and write. CopiaReg swaps it for the test name for the
    ''' length of the copy.
    ''' </summary>
    Public tPar01A As String = "Par01A "
    Dim tPar01Prueba As String = "Par01P "
    ''' <summary>
    ''' Captured once when the instance is created, so every date stamp from one instance uses that
    ''' same moment.
    ''' </summary>
    Dim wHoy As DateTime = Date.Now
    Dim strSys As String = ""
    Dim strMot As String = ""

    ''' <summary>
    ''' Test mode makes the Par01P table the active one. When parCualMotor is 3, both names get
    ''' parUtil as a prefix, so "util" gives "UTIL.Par01A ". strTabla is only borrowed here and is
    ''' reset to empty.
    ''' </summary>
    Public Sub New(Optional pTest As Boolean = False)
        If pTest = True Then Modo_Prueba = True
        If Modo_Prueba Then tPar01A = tPar01Prueba

        If parCualMotor = 3 Then
            strTabla = parUtil.Trim.ToUpper
            tPar01A = strTabla & "." & tPar01A
            tPar01Prueba = strTabla & "." & tPar01Prueba
        End If

        strTabla = ""
        strCampos = ""
    End Sub

    ''' <summary>
    ''' Doubles each single quote so a value can sit inside a quoted SQL or DataTable literal,
    ''' turning "a'b" into "a''b". Every value placed in a filter or statement passes through it.
    ''' </summary>
    Private Function Comillas(pTexto As String) As String
        Return Replace(pTexto, "'", "''")
    End Function

    Private Function ComparaVersion(pA As String, pB As String) As Integer
        ' Compares dotted versions part by part, as numbers when both parts are numeric.
        Dim wA() As String = pA.Split("."c)
        Dim wB() As String = pB.Split("."c)
        For i As Integer = 0 To Math.Max(wA.Length, wB.Length) - 1
            Dim sA As String = If(i < wA.Length, wA(i), "")
            Dim sB As String = If(i < wB.Length, wB(i), "")
            ' Example: "1.10" against "1.9" compares 1 with 1, then 10 with 9, and returns 1. A
            ' missing part counts as "", which is not numeric and sorts before "0", so "1.2" ranks
            ' below "1.2.0". Results are only -1, 0 or 1.
            Dim nA, nB As Long
            Dim wRes As Integer
            If Long.TryParse(sA, nA) And Long.TryParse(sB, nB) Then wRes = nA.CompareTo(nB) Else wRes = String.CompareOrdinal(sA, sB)
            If wRes <> 0 Then Return Math.Sign(wRes)
        Next
        Return 0
    End Function

    ''' <summary>
    ''' Exact match on system and motor, with both inputs trimmed and uppercased. An empty input
    ''' drops its condition. When nothing is found, the fields are filled from the module-level par
    ''' values, and Existe stays False.
    ''' </summary>
    Public Sub LeeReg_Uno(pSys As String, pMotor As String)
        strFiltro = ""
        strSys = pSys.Trim.ToUpper
        strMot = pMotor.Trim.ToUpper
        If strSys.Length > 0 Then strFiltro = "P01aSYS = '" & Comillas(strSys) & "'"
        If strMot.Length > 0 Then
            If strFiltro.Length > 0 Then strFiltro &= " And "
            strFiltro &= "P01QMotor = '" & Comillas(strMot) & "'"
        End If
        LeeReg_Comun()
        ' Existe is also False when LeeReg_Comun left early because Conex.HayErrorSalir was set,
        ' so that path fills the fields from the par values too.
        If Existe = False Then
            Montar_Txt_En_Par01()
        End If
    End Sub

    ''' <summary>
    ''' Loose lookup. Any system whose name contains pSys matches, for example "AB" matches "XABY".
    ''' Unlike LeeReg_Uno, there is no fallback when nothing matches.
    ''' </summary>
    Public Sub LeeReg_Var(pSys As String, pMotor As String)
        strFiltro = ""
        strSys = pSys.Trim.ToUpper
        strMot = pMotor.Trim.ToUpper
        If strSys.Length > 0 Then strFiltro = "P01aSYS Like '%" & Comillas(strSys) & "%'"
        If strMot.Length > 0 Then
            If strFiltro.Length > 0 Then strFiltro &= " And "
            strFiltro &= "P01QMotor = '" & Comillas(strMot) & "'"
        End If
        LeeReg_Comun()
    End Sub

    ''' <summary>
    ''' Uses whatever strFiltro the caller left behind. Rows come back ordered by system and motor,
    ''' and only the first one is loaded into the fields.
    ''' </summary>
    Public Sub LeeReg_Comun()
        Existe = False
        If Conex.HayErrorSalir Then TxtError = "clPar01a - Esta Prendido el Boton de EXIT" : Exit Sub

        strTabla = tPar01A
        strCampos = "*"
        StrOrden = "Order by P01aSYS, P01qMotor "

        Dt01a = Conex.LeerDatos(strTabla, strCampos, strFiltro, StrOrden)
        If Dt01a.Rows.Count > 0 Then
            Existe = True
            CargarRegistro(Dt01a.Rows(0))
        End If

    End Sub

    ''' <summary>
    ''' The text columns are trimmed. P01St1, P01St2, P01Break and P01FehMod are taken as stored and
    ''' converted to the field types.
    ''' </summary>
    Public Sub CargarRegistro(ByRef dr As DataRow)
        P01aSYS = dr("P01aSYS").TRIM
        P01aNam = dr("P01aNam").TRIM
        P01Version = dr("P01Version").TRIM
        P01QMotor = dr("P01QMotor").TRIM
        P01RMotor = dr("P01RMotor").TRIM
        P01BDatos = dr("P01BDatos").TRIM
        P01AUser = dr("P01AUser").TRIM
        P01Passw = dr("P01Passw").TRIM
        P01IpRemot = dr("P01IpRemot").TRIM
        P01IpLocal = dr("P01IpLocal").TRIM
        P01IpBasel = dr("P01IpBasel").TRIM
        P01LUtiD = dr("P01LUtiD").TRIM
        P01LConD = dr("P01LConD").TRIM
        P01LInvD = dr("P01LInvD").TRIM
        P01LCxcD = dr("P01LCxcD").TRIM
        P01LCxpD = dr("P01LCxpD").TRIM
        P01LCajD = dr("P01LCajD").TRIM
        P01LAfiD = dr("P01LAfiD").TRIM
        P01LNomD = dr("P01LNomD").TRIM
        P01LUtiO = dr("P01LUtiO").TRIM
        P01LConO = dr("P01LConO").TRIM
        P01LInvO = dr("P01LInvO").TRIM
        P01LCxcO = dr("P01LCxcO").TRIM
        P01LCxpO = dr("P01LCxpO").TRIM
        P01LCajO = dr("P01LCajO").TRIM
        P01LAfiO = dr("P01LAfiO").TRIM
        P01LNomO = dr("P01LNomO").TRIM
        P01EMail1 = dr("P01EMail1").TRIM
        P01EDomi1 = dr("P01EDomi1").TRIM
        P01EMail2 = dr("P01EMail2").TRIM
        P01EDomi2 = dr("P01EDomi2").TRIM
        P01EPassw = dr("P01EPassw").TRIM
        P01EPuert = dr("P01EPuert").TRIM
        P01EHost = dr("P01EHost").TRIM
        P01ALogo = dr("P01ALogo").TRIM
        P01St1 = dr("P01St1")
        P01St2 = dr("P01St2")
        P01Break = dr("P01Break")
        P01FehMod = dr("P01FehMod")
    End Sub

    ''' <summary>
    ''' Inserts a new row from the current fields. Columns and values follow the same 39-item order,
    ''' so adding a column means adding it to both lists at the same position.
    ''' </summary>
    Public Sub GrabaReg()
        strTabla = tPar01A
        strCampos = "(
                    P01aSYS, 
                    P01aNam, 
                    P01Version, 
                    P01QMotor, 
                    P01RMotor,
                    P01BDatos, 
                    P01AUser, 
                    P01Passw, 
                    P01IpRemot, 
                    P01IpLocal, 
                    P01IpBasel, 
                    P01LUtiD, 
                    P01LConD, 
                    P01LInvD, 
                    P01LCxcD, 
                    P01LCxpD, 
                    P01LCajD, 
                    P01LAfiD, 
                    P01LNomD, 
                    P01LUtiO, 
                    P01LConO, 
                    P01LInvO, 
                    P01LCxcO, 
                    P01LCxpO, 
                    P01LCajO, 
                    P01LAfiO, 
                    P01LNomO, 
                    P01EMail1,
                    P01EDomi1,
                    P01EMail2, 
                    P01EDomi2, 
                    P01EPassw, 
                    P01EPuert, 
                    P01EHost, 
                    P01ALogo,
                    P01St1,
                    P01St2,
                    P01Break,
                    P01FehMod)"

        strValores = "(" _
            & "'" & Comillas(P01aSYS) & "', " _
            & "'" & Comillas(P01aNam) & "', " _
            & "'" & Comillas(P01Version) & "', " _
            & "'" & Comillas(P01QMotor) & "', " _
            & "'" & Comillas(P01RMotor) & "', " _
            & "'" & Comillas(P01BDatos) & "', " _
            & "'" & Comillas(P01AUser) & "', " _
            & "'" & Comillas(P01Passw) & "', " _
            & "'" & Comillas(P01IpRemot) & "', " _
            & "'" & Comillas(P01IpLocal) & "', " _
            & "'" & Comillas(P01IpBasel) & "', " _
            & "'" & Comillas(P01LUtiD) & "', " _
            & "'" & Comillas(P01LConD) & "', " _
            & "'" & Comillas(P01LInvD) & "', " _
            & "'" & Comillas(P01LCxcD) & "', " _
            & "'" & Comillas(P01LCxpD) & "', " _
            & "'" & Comillas(P01LCajD) & "', " _
            & "'" & Comillas(P01LAfiD) & "', " _
            & "'" & Comillas(P01LNomD) & "', " _
            & "'" & Comillas(P01LUtiO) & "', " _
            & "'" & Comillas(P01LConO) & "', " _
            & "'" & Comillas(P01LInvO) & "', " _
            & "'" & Comillas(P01LCxcO) & "', " _
            & "'" & Comillas(P01LCxpO) & "', " _
            & "'" & Comillas(P01LCajO) & "', " _
            & "'" & Comillas(P01LAfiO) & "', " _
            & "'" & Comillas(P01LNomO) & "', " _
            & "'" & Comillas(P01EMail1) & "', " _
            & "'" & Comillas(P01EDomi1) & "', " _
            & "'" & Comillas(P01EMail2) & "', " _
            & "'" & Comillas(P01EDomi2) & "', " _
            & "'" & Comillas(P01EPassw) & "', " _
            & "'" & Comillas(P01EPuert) & "', " _
            & "'" & Comillas(P01EHost) & "', " _
            & "'" & Comillas(P01ALogo) & "', " _
            & "'" & Comillas(P01St1) & "', " _
            & "'" & Comillas(P01St2) & "', " _
            & CStr(P01Break) & ", " _
            & "'" & Comillas(P01FehMod) & "')"

        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub

    ''' <summary>
    ''' Rewrites every column except the key pair, matching the row on the current P01aSYS and
    ''' P01QMotor. A changed key therefore updates a different row, or none at all.
    ''' </summary>
    Public Sub UpdateReg()
        strTabla = tPar01A
        strFiltro = "P01aSYS = '" & Comillas(P01aSYS) & "' And P01QMotor = '" & Comillas(P01QMotor) & "'"

        strValores = "P01aNam = '" & Comillas(P01aNam) & "'; " _
           & "P01Version = '" & Comillas(P01Version) & "'; " _
           & "P01RMotor = '" & Comillas(P01RMotor) & "'; " _
           & "P01BDatos = '" & Comillas(P01BDatos) & "'; " _
           & "P01AUser = '" & Comillas(P01AUser) & "'; " _
           & "P01Passw = '" & Comillas(P01Passw) & "'; " _
           & "P01IpRemot = '" & Comillas(P01IpRemot) & "'; " _
           & "P01IpLocal = '" & Comillas(P01IpLocal) & "'; " _
           & "P01IpBasel = '" & Comillas(P01IpBasel) & "'; " _
           & "P01LUtiD = '" & Comillas(P01LUtiD) & "'; " _
           & "P01LConD = '" & Comillas(P01LConD) & "'; " _
           & "P01LInvD = '" & Comillas(P01LInvD) & "'; " _
           & "P01LCxcD = '" & Comillas(P01LCxcD) & "'; " _
           & "P01LCxpD = '" & Comillas(P01LCxpD) & "'; " _
           & "P01LCajD = '" & Comillas(P01LCajD) & "'; " _
           & "P01LAfiD = '" & Comillas(P01LAfiD) & "'; " _
           & "P01LNomD = '" & Comillas(P01LNomD) & "'; " _
           & "P01LUtiO = '" & Comillas(P01LUtiO) & "'; " _
           & "P01LConO = '" & Comillas(P01LConO) & "'; " _
           & "P01LInvO = '" & Comillas(P01LInvO) & "'; " _
           & "P01LCxcO = '" & Comillas(P01LCxcO) & "'; " _
           & "P01LCxpO = '" & Comillas(P01LCxpO) & "'; " _
           & "P01LCajO = '" & Comillas(P01LCajO) & "'; " _
           & "P01LAfiO = '" & Comillas(P01LAfiO) & "'; " _
           & "P01LNomO = '" & Comillas(P01LNomO) & "'; " _
           & "P01EMail1 = '" & Comillas(P01EMail1) & "'; " _
           & "P01EDomi1 = '" & Comillas(P01EDomi1) & "'; " _
           & "P01EMail2 = '" & Comillas(P01EMail2) & "'; " _
           & "P01EDomi2 = '" & Comillas(P01EDomi2) & "'; " _
           & "P01EPassw = '" & Comillas(P01EPassw) & "'; " _
           & "P01EPuert = '" & Comillas(P01EPuert) & "'; " _
           & "P01EHost = '" & Comillas(P01EHost) & "'; " _
           & "P01ALogo = '" & Comillas(P01ALogo) & "'; " _
           & "P01St1 = '" & Comillas(P01St1) & "'; " _
           & "P01St2 = '" & Comillas(P01St2) & "'; " _
           & "P01Break = " & CStr(P01Break) & "; " _
           & "P01FehMod = '" & Comillas(P01FehMod) & "'"

        ' Fields are joined with ";" and only the separators outside the quoted values become ",",
        ' so commas and semicolons inside a value are kept. For example, "P01aNam = 'A,B';
        ' P01Break = 5" becomes "P01aNam = 'A,B', P01Break = 5".
        strValores = Separadores(strValores)
        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub

    ''' <summary>
    ''' Deletes the row whose key matches the current fields.
    ''' </summary>
    Public Sub EliminaReg()
        strTabla = tPar01A
        strFiltro = "P01aSYS = '" & Comillas(P01aSYS) & "' And P01QMotor = '" & Comillas(P01QMotor) & "'"
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
    End Sub

    ''' <summary>
    ''' Copies a row from the loaded Dt01a into the test table. It first deletes any test row with
    ''' the same key so the insert does not duplicate it.
    ''' </summary>
    Public Sub CopiaReg(pSys As String)
        Ubicar_En_Dt(pSys, P01QMotor)
        If Not Existe Then TxtError = "ERROR - No pude encontrar el Registro: " & pSys & " para Copiarlo" : Exit Sub

        ' Needs Dt01a already loaded, for example by LeeReg_Var. The lookup uses the motor of the
        ' selected row.
        strTabla = tPar01Prueba
        ' Keeps the real table name so it can be restored after EliminaReg and GrabaReg have run
        ' against the test table.
        Dim wTabla As String = tPar01A
        tPar01A = tPar01Prueba
        EliminaReg()

        If P01QMotor = "3" Then '---  Esto significa que estamos en Sheet
            ' Suffixes each field in place, so "DATOS" becomes "DATOSP". The fields keep the
            ' suffix after the copy.
            P01BDatos &= "P"
            P01LUtiD &= "P"
            P01LConD &= "P"
            P01LInvD &= "P"
            P01LCxcD &= "P"
            P01LCxpD &= "P"
            P01LCajD &= "P"
            P01LAfiD &= "P"
            P01LNomD &= "P"
        End If

        GrabaReg()
        tPar01A = wTabla

        strTabla = ""
        TxtError = "Su Registro ha sido copiado a la Tabla: " & tPar01Prueba
    End Sub

    ''' <summary>
    ''' Searches the already loaded Dt01a with a DataTable filter expression, so a LeeReg call must
    ''' come first. pMot defaults to "3" and is used untrimmed. An empty pSys leaves Existe False
    ''' and the fields unchanged.
    ''' </summary>
    Public Sub Ubicar_En_Dt(pSys As String, Optional pMot As String = "3")
        Dim vSys As String = pSys.Trim.ToUpper
        Existe = False
        If vSys.Length < 1 Then Exit Sub

        strFiltro = "P01ASys = '" & Comillas(vSys) & "' and P01QMotor = '" & Comillas(pMot) & "'"
        wr1 = Dt01a.Select(strFiltro)
        If wr1.Count < 1 Then Exit Sub

        Existe = True
        CargarRegistro(wr1(0))
    End Sub

    ''' <summary>
    ''' Pushes the loaded database name and P01LUtiD into the module-level values. Instances created
    ''' afterwards with parCualMotor 3 then use the new parUtil as their table prefix.
    ''' </summary>
    Public Sub MontarEnConex()
        parBaseDatos = P01BDatos
        parUtil = P01LUtiD
    End Sub

    ''' <summary>
    ''' Fills only the identity and connection fields from the module-level values. The other fields
    ''' keep their current contents. P01Version becomes "**", and any numeric version ranks above it
    ''' in ComparaVersion, because "1" sorts after "*".
    ''' </summary>
    Private Sub Montar_Txt_En_Par01()
        P01aSYS = parSistema
        P01aNam = "Viene de txt"
        P01Version = "**"
        P01QMotor = parCualMotor
        P01RMotor = parRutaMotor
        P01BDatos = parBaseDatos
        P01AUser = parUsuario
        P01Passw = parPassword
        P01IpRemot = parRutaInternet
        P01IpLocal = parRutaServidor
        P01IpBasel = parRutaComparar
        P01LUtiD = parUtil
    End Sub

    ''' <summary>
    ''' Only the incoming version is uppercased. HayError starts True and is cleared only on the
    ''' upgrade path or on an equal version whose extra codes pass. A lower incoming version leaves
    ''' it True, with a message in TxtError.
    ''' </summary>
    Public Sub Verifica_Version(pVersion As String, Optional pVers1 As String = " ", Optional pVers2 As String = " ")
        HayError = True

        Dim wVersion As String = pVersion.Trim.ToUpper
        Dim wVers1 As String = pVers1.Trim
        Dim wVers2 As String = pVers2.Trim

        ' Versions compare part by part, as numbers where both parts are numeric, so "1.10" is
        ' higher than "1.9". A higher incoming version is written back to the stored record and
        ' stamped with today's date.
        If ComparaVersion(wVersion, P01Version) > 0 Then
            P01Version = wVersion
            ' The date comes from wHoy, the construction time of the instance, not the time of
            ' this call.
            P01FehMod = String.Format("{0:yyyy-MM-dd}", wHoy)
            P01St1 = wVers1
            P01St2 = wVers2
            ' Writes back against the current key, so the matching record must already be loaded.
            UpdateReg()
            HayError = False
            Exit Sub
        End If

        If ComparaVersion(wVersion, P01Version) < 0 Then
            TxtError = "La Version de su Sistema ha Cambiado." & vbNewLine & "Pida la Version: " & P01Version
            Exit Sub
        End If

        HayError = False
        If ComparaVersion(wVersion, P01Version) = 0 Then
            ' The extra codes are checked only when both are given. The " " defaults trim to
            ' empty, which skips the check, and a single empty code skips it too.
            If wVers1.Length > 0 And wVers2.Length > 0 Then
                If wVers1 = P01St1 And wVers2 = P01St2 Then
                    Exit Sub
                Else
                    TxtError = "Error de Seguridad grave. Avise a Sistemas." & vbNewLine & "Pida la Version: " & P01Version
                    HayError = True
                    Exit Sub
                End If
            End If
        End If

    End Sub

End Class
