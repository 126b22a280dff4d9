''' <summary>
''' Keeps the parameter row of Inv00, keyed by I00Clave, which holds a working date and time, a
''' version text, and counters that Auditar_Contadores checks against codes in other tables. LeeReg
''' loads that row into the I00 fields and inserts it from the field values when it is absent.
''' Nuevo_Numero hands out the next value of a counter with a compare-and-set update. VerificaFecha
''' raises lagging counters to the highest code found in their tables once per new day, and
''' ValidaVersion compares the stored version with the given one. All statements are built in the
''' shared public strTabla, strCampos, strFiltro and strValores fields, so each call overwrites what
''' the previous one left there.
''' </summary>
Public Class clInv00

    '----------------------------------
    Public strTabla As String           ' Para uso General
    Public strCampos As String          ' Para uso General
    Public strFiltro As String          ' Para uso General
    Public strOrden As String           ' Para uso General
    ''' <summary>
    ''' Holds the free SELECT that Verificar_Ultimo_Usado sends to LeerLibre.
    ''' </summary>
    Public strValores As String = ""    ' Para uso General
    Public strLibre As String = ""      ' Para uso General
    '----------------------------------
    ' Leer Tablas....
    Public Dt00 As DataTable = Nothing
    '----------------------------------
    Public Existe As Boolean = False
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    Public TxtError As String = ""
    '----------------------------------
    Dim wFecha As Date
    Dim NroLeido As Integer
    Dim NroNuevo As Integer
    '
    Dim PrgTitulo As String = "clInv00: Numeradores (Parametros)"
    '-------------------------------------------
    Public I00Clave As String = "1"
    Public I00Hoy As String = "1951-04-16"
    Public I00Hora As String = "12.00.00"
    Public I00Version As String = "*"
    Public I00Ide1 As Integer = 0
    Public I00Ide2 As Integer = 0
    Public I00Ide3 As Integer = 0
    Public I00Ide4 As Integer = 0
    Public I00Ide5 As Integer = 0
    Public I00Ide6 As Integer = 0
    Public I00Clt As Integer = 0
    Public I00Prd As Integer = 0
    '--------------------------------------------------
    'Variables de Trabajo de esta Clase
    Dim Inv00t As String = "Inv00 "

    'Tablas para hacer Comprobaciones de Numeradores
    Dim Clt01a As String = "Clt01 "
    Dim Clt11a As String = "Clt11 "
    Dim Clt12a As String = "Clt12 "
    Dim Clt14a As String = "Clt14 "
    Dim Clt15a As String = "Clt15 "
    Dim Inv20p As String = "Inv20Prd "
    Dim Inv31h As String = "Inv31Hed "
    Dim Inv32m As String = "Inv32Mov "
    Dim Inv33h As String = "Inv33Hed "
    Dim Inv34m As String = "Inv34Mov "
    Dim Inv41h As String = "Inv41Hed "
    Dim Inv42m As String = "Inv42Mov "
    Dim Inv43h As String = "Inv43Hed "
    Dim Inv44m As String = "Inv44Mov "


    ''' <summary>
    ''' The shared connection and security object are set only while still empty. Under engine code
    ''' "3", table names get the trimmed P01LInvD value and a dot in front.
    ''' </summary>
    Public Sub New(pConex As HsUtil.LanmedexConex,
                   pSegS As MenuSegu.LanmedexSys)

        If SaguFact.Conex Is Nothing Then SaguFact.Conex = pConex
        If SaguFact.SegSagu Is Nothing Then SaguFact.SegSagu = pSegS

        If SaguFact.Conex.parCualMotor = "3" Then
            Inv00t = SaguFact.SegSagu.Wp01a.P01LInvD.Trim + "." + Inv00t
            Clt01a = SaguFact.SegSagu.Wp01a.P01LInvD.Trim + "." + Clt01a
            Clt11a = SaguFact.SegSagu.Wp01a.P01LInvD.Trim + "." + Clt11a
            Clt12a = SaguFact.SegSagu.Wp01a.P01LInvD.Trim + "." + Clt12a
            Clt14a = SaguFact.SegSagu.Wp01a.P01LInvD.Trim + "." + Clt14a
            Clt15a = SaguFact.SegSagu.Wp01a.P01LInvD.Trim + "." + Clt15a
            Inv20p = SaguFact.SegSagu.Wp01a.P01LInvD.Trim + "." + Inv20p
            Inv31h = SaguFact.SegSagu.Wp01a.P01LInvD.Trim + "." + Inv31h
            Inv32m = SaguFact.SegSagu.Wp01a.P01LInvD.Trim + "." + Inv32m
            Inv33h = SaguFact.SegSagu.Wp01a.P01LInvD.Trim + "." + Inv33h
            Inv34m = SaguFact.SegSagu.Wp01a.P01LInvD.Trim + "." + Inv34m
            Inv41h = SaguFact.SegSagu.Wp01a.P01LInvD.Trim + "." + Inv41h
            Inv42m = SaguFact.SegSagu.Wp01a.P01LInvD.Trim + "." + Inv42m
            Inv44m = SaguFact.SegSagu.Wp01a.P01LInvD.Trim + "." + Inv44m
        End If

        strTabla = Inv00t
        strCampos = "*"

        strTabla = "Inv00"
        strCampos = "*"

    End Sub

    ''' <summary>
    ''' When the row is missing, GrabaReg inserts the current field values (the class defaults on a
    ''' fresh instance), and Existe becomes True whatever IOerror reports.
    ''' </summary>
    Sub LeeReg()

        Existe = False
        strTabla = Inv00t
        strCampos = "*"
        strFiltro = "I00Clave = '" + I00Clave + "'"

        '------------------------------------------------------------------
        Dt00 = SaguFact.Conex.LeerDatos(strTabla, strCampos, strFiltro, "")
        '------------------------------------------------------------------

        If Dt00.Rows.Count > 0 Then
            Existe = True
            CargarRegistro(Dt00.Rows(0))
        Else
            'Si no tiene parametros los Graba
            GrabaReg()
            Existe = True
        End If
    End Sub

    Sub CargarRegistro(ByRef wr As DataRow)
        I00Clave = wr("I00Clave")
        I00Hoy = wr("I00Hoy")
        I00Hora = wr("I00Hora")
        I00Version = wr("I00Version")
        I00Ide1 = wr("I00Ide1")
        I00Ide2 = wr("I00Ide2")
        I00Ide3 = wr("I00Ide3")
        I00Ide4 = wr("I00Ide4")
        I00Ide5 = wr("I00Ide5")
        I00Ide6 = wr("I00Ide6")
        I00Clt = wr("I00Clt")
        I00Prd = wr("I00Prd")
    End Sub

    Sub GrabaReg()
        strTabla = Inv00t
        strCampos = "(I00Clave, I00Hoy, I00Hora, I00Version, I00Ide1, I00Ide2, " _
                  + "I00Ide3, I00Ide4, I00Ide5, I00Ide6, I00Clt, I00Prd)"
        ' Text columns are quoted and numbers are written with CStr. The items are joined by
        ' semicolons and then passed through Separadores before the insert.
        strValores = "('" + I00Clave + "'; '" + I00Hoy + "'; '" + I00Hora + "'; '" + I00Version + "'; " _
                   + CStr(I00Ide1) + "; " + CStr(I00Ide2) + "; " + CStr(I00Ide3) + "; " _
                   + CStr(I00Ide4) + "; " + CStr(I00Ide5) + "; " + CStr(I00Ide6) + "; " _
                   + CStr(I00Clt) + "; " + CStr(I00Prd) + ")"
        strValores = Separadores(strValores)

        '--------------------------------------------------------------
        IOerror = SaguFact.Conex.WritDatos(strTabla, strCampos, strValores)
        '--------------------------------------------------------------

    End Sub

    Sub ModificarReg()
        ' A SET list of 6 characters or fewer counts as nothing to change and is skipped. Callers
        ' must fill strValores first, as VerificaFecha and ValidaVersion do.
        If strValores.Length <= 6 Then
            Exit Sub
        End If

        strTabla = Inv00t
        strFiltro = "I00Clave = '" + I00Clave + "'"
        ModificarInterno()
    End Sub

    Private Sub ModificarInterno()
        IOerror = False
        ' Order matters: commas first become dots, then the semicolons between items become the
        ' commas SQL expects. So "I00Hoy = 'a'; I00Hora = 'b'" becomes "I00Hoy = 'a', I00Hora =
        ' 'b'", while a comma inside a value ends up as a dot.
        strValores = Replace(strValores, ",", ".")
        strValores = Replace(strValores, ";", ",")

        '--------------------------------------------------------------------
        IOerror = SaguFact.Conex.UpdaDatos(strTabla, strValores, strFiltro)
        '--------------------------------------------------------------------
    End Sub

    Sub EliminarReg()
        'Para Delete
        'La Clave Principal es I00Clave
        strTabla = Inv00t
        strFiltro = "I00Clave = '" + I00Clave + "'"
        IOerror = False

        '---------------------------------------------------
        IOerror = SaguFact.Conex.DeltDatos(strTabla, strFiltro)
        '---------------------------------------------------

    End Sub

    Sub VerificaFecha()

        wFecha = Now
        Dim wFec As String
        wFec = Format(wFecha, "yyyy-MM-dd")

        I00Hora = Format(wFecha, "HH:mm:ss")
        ' Text in yyyy-MM-dd form sorts like the calendar, so a greater string means a later day.
        ' This branch therefore runs once per new day, and with engine code "3" it does nothing.
        If wFec > I00Hoy Then
            If SaguFact.Conex.parCualMotor = "3" Then
            Else
                Auditar_Contadores()
                ' Auditar_Contadores overwrites the shared SQL fields and may reload the row,
                ' which replaces I00Hoy and I00Hora. That is why the time, date and SET list are
                ' set again only after it.
                I00Hora = Format(wFecha, "HH:mm:ss")
                I00Hoy = wFec
                strValores = "I00Hoy = '" + I00Hoy + "'; I00Hora = '" + I00Hora + "'"

                ModificarReg()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Compare-and-set loop on the row with key '1', which must exist. If 41 is read, the update
    ''' sets 42 only where the field is still 41. If another process changed it first, no row is
    ''' affected and the loop reads again, for example 42, and tries 43. An I/O error leaves pNumero
    ''' at -1.
    ''' </summary>
    Sub Nuevo_Numero(ByRef pNumero As Integer, pCampo As String)
        'Devuelve con -1 si hubo problemas al cambiar el numerador
        pNumero = -1
        pCampo = pCampo.Trim.ToUpper
        Do

            strTabla = Inv00t
            strCampos = pCampo
            strFiltro = "I00Clave = '1'"

            '--------------------------------------------------------------------------------------
            Dt00 = SaguFact.Conex.LeerDatos(strTabla, strCampos, strFiltro, "")
            '--------------------------------------------------------------------------------------

            NroLeido = Dt00.Rows(0)(0)
            NroNuevo = NroLeido + 1
            strValores = pCampo + " = " + CStr(NroNuevo)
            strFiltro = "I00Clave ='1' and " + pCampo + " = " + CStr(NroLeido)
            '---------------------------------------------------------------------------------------
            IOerror = SaguFact.Conex.UpdaDatos(strTabla, strValores, strFiltro)
            '---------------------------------------------------------------------------------------
            If IOerror Then Exit Do

            If SaguFact.Conex.CantRegAct > 0 Then
                'Actualizo el Numerador
                pNumero = NroNuevo
                Exit Do
            End If
        Loop

    End Sub

    ''' <summary>
    ''' Some counters are checked against several tables. Each argument is read at call time, so
    ''' once a check raises a counter and reloads the row, the next check on that counter starts
    ''' from the raised value.
    ''' </summary>
    Private Sub Auditar_Contadores()
        Verificar_Ultimo_Usado("I00CLT", I00Clt, Clt01a, "C01Cod ")
        Verificar_Ultimo_Usado("I00Prd", I00Prd, Inv20p, "I20Cod ")
        Verificar_Ultimo_Usado("I00Ide4", I00Ide4, Inv31h, "I31IdeR ")
        Verificar_Ultimo_Usado("I00Ide4", I00Ide4, Inv41h, "I41IdeR ")
        Verificar_Ultimo_Usado("I00Ide1", I00Ide1, Clt11a, "C11IdeR ")
        Verificar_Ultimo_Usado("I00Ide1", I00Ide1, Clt14a, "C14IdeR ")
        Verificar_Ultimo_Usado("I00Ide1", I00Ide1, Inv33h, "I33IdeR ")
        Verificar_Ultimo_Usado("I00Ide2", I00Ide2, Inv32m, "I32IdeR1 ")
        Verificar_Ultimo_Usado("I00Ide2", I00Ide2, Inv34m, "I34IdeR1 ")
        Verificar_Ultimo_Usado("I00Ide2", I00Ide2, Inv42m, "I42IdeR1 ")
        Verificar_Ultimo_Usado("I00Ide2", I00Ide2, Inv44m, "I44IdeR1 ")
        Verificar_Ultimo_Usado("I00Ide3", I00Ide3, Clt12a, "C12IdeR1 ")
        Verificar_Ultimo_Usado("I00Ide3", I00Ide3, Clt15a, "C15IdeR1 ")
    End Sub

    Private Sub Verificar_Ultimo_Usado(pC00Campo As String, pNroC00 As Integer, pTabla As String, pCampo As String)
        ' Column names end with a space, which keeps "Desc" apart in the ORDER BY. The first row
        ' is the highest code at or above the counter. For example, with I00Clt 100 and a top
        ' C01Cod of 105, I00CLT becomes 105 and LeeReg reloads the fields.
        strLibre = "Select " + pCampo + " From " + pTabla + " Where " + pCampo + " >= " + CStr(pNroC00) + " Order by " + pCampo + "Desc"
        Dim wdt As DataTable = SaguFact.Conex.LeerLibre(strLibre)
        Dim wUlt As Integer = 0
        If wdt.Rows.Count > 0 Then wUlt = wdt(0)(0)

        If wUlt > pNroC00 Then
            strTabla = Inv00t
            strValores = pC00Campo + " = " + CStr(wUlt)
            strFiltro = "I00Clave = '1'"
            SaguFact.Conex.UpdaDatos(strTabla, strValores, strFiltro)
            LeeReg()
        End If
    End Sub

    ''' <summary>
    ''' Both texts are trimmed, and an empty one becomes a single space before the string
    ''' comparison. A greater given version, such as stored "1.2" and given "1.3", is written to the
    ''' row. A smaller one sets HayError and a message naming the stored version. Equal versions
    ''' return "".
    ''' </summary>
    Public Function ValidaVersion(pVersion As Object) As String
        Dim wNvaV As String

        HayError = False
        TxtError = ""

        wNvaV = CStr(pVersion)
        wNvaV = wNvaV.Trim
        If wNvaV.Length < 1 Then wNvaV = " "
        I00Version = I00Version.Trim
        If I00Version.Length < 1 Then I00Version = " "

        If I00Version < wNvaV Then
            I00Version = wNvaV

            strValores = "I00Version = '" + wNvaV + "'"
            ModificarReg()
        Else
            If I00Version > wNvaV Then
                TxtError = "ClInv00- La Version de su Sistema ha Cambiado. Pida la: " + I00Version
                HayError = True
            End If
        End If

        Return TxtError
    End Function

End Class
