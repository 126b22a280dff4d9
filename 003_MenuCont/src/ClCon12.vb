' Reads and writes comprobante headers in the Con12Cpb table through the shared Conex helper,
' holding one record in the public C12 fields and the SQL pieces it builds for each call in
' strTabla, strCampos, strValores and strFiltro. LeeReg fills the fields from a joined query, and
' GrabaReg, Modificar and EliminaReg insert, update or delete the row keyed by C12IdeCpb, with the
' write paths first stamping user and date through PonAuditoria. Pasa12a14 hands the header to
' clCon14 and the details to clCon13 and then removes both here. Graba_Nuevo_Comprobante_12 goes
' the other way, then updates the ledgers and sets the status to 1. Results are reported through
' Existe, IOerror, HayError and TxtError.
Option Explicit On
Imports SaguComun
Imports SaguComun.SegSagu
Imports SaguComun.ConDtMem
Public Class clCon12
    Public strTabla As String = ""
    Public strCampos As String = ""
    Public strValores As String = ""
    Public strFiltro As String = ""
    Public strOrden As String = ""
    Public strLibre As String = ""
    Dim ww11 As clCon11s = Nothing
    ''' <summary>
    ''' Pasa12a14 creates ww13 and Elimina_Con12 relies on it, so Elimina_Con12 must only run after
    ''' Pasa12a14 has set it.
    ''' </summary>
    Dim ww13 As clCon13
    Dim ww14 As clCon14
    Dim ww15 As clCon15

    ''' <summary>
    ''' Holds the full result of the last LeeReg or Arma_Auditoria. Only its first row is copied
    ''' into the fields.
    ''' </summary>
    Public Dt12 As DataTable = Nothing
    Public Existe As Boolean = False
    ''' <summary>
    ''' IOerror holds whatever Conex returned for the last write. Pasa14a12 treats True as a failed
    ''' insert.
    ''' </summary>
    Public IOerror As Boolean = False, HayError As Boolean = False
    Public TxtError As String = ""

    Public C12IdeCpb As Integer = 0
    Public C12Cia As Integer = 0
    Public C12Ejr As Integer = 0
    Public C12Pdo As Integer = 0
    Public C12Tip As Integer = 0
    Public C12Nro As Integer = 0
    Public C12CPB As Integer = 0
    Public C12Feh As String = " "
    Public C12Cod As Integer = 0
    Public C12Can As Integer = 0
    Public C12St1 As String = CStr(0)
    Public C12St2 As String = CStr(1)
    ''' <summary>
    ''' Because this defaults to "CON", LeeReg adds a Sys condition unless the caller clears it to
    ''' an empty string.
    ''' </summary>
    Public C12Sys As String = "CON"
    Public C12Mon As Decimal = 0
    Public C12MonD As Decimal = 0
    Public C12User As String = " "
    Public C12FehM As String = " "
    ''' <summary>
    ''' Not a stored column. LeeReg computes it in the query, and GrabaReg and Modificar never write
    ''' it.
    ''' </summary>
    Public C12EyP As Integer = 0

    Public C07Nom As String = " "
    Public C08Nom As String = " "

    Private PrgTitulo As String = "ClCon12: Mensaje de Error o excepcion"

    ''' <summary>
    ''' The trailing spaces let an alias or "on" clause be appended directly, as in Con12c + "a Left
    ''' Join ".
    ''' </summary>
    Private Con07c As String = "Con07Cpt "
    Private Con08t As String = "Con08 "
    Private Con12c As String = "Con12Cpb "
    Private Con13d As String = "Con13Det "
    Sub New()
        ' With engine 3, each table name gets the P01LConD prefix, which turns "Con12Cpb " into
        ' "<prefix>.Con12Cpb ".
        If Conex.parCualMotor = 3 Then   ' sea sql server ?
            Con07c = SegSagu.wp01a.P01LConD.Trim + "." + Con07c
            Con08t = SegSagu.wp01a.P01LConD.Trim + "." + Con08t
            Con12c = SegSagu.wp01a.P01LConD.Trim + "." + Con12c
            Con13d = SegSagu.wp01a.P01LConD.Trim + "." + Con13d
        End If
        strTabla = Con12c
        strCampos = "*"
    End Sub
    Public Sub LeeReg()

        Existe = False
        strTabla = Con12c + "a Left Join " + Con08t + _
                        "on C08Cia=C12Cia and C08Tip=C12tip and C08Sts=0 " + _
                        "Left Join " + Con07c + _
                        "on C07Cod=C12Cod "
        ' C12EyP packs exercise and period into one number, e.g. Ejr 5 and Pdo 3 give 5*100+3 =
        ' 503.
        strCampos = "a.*, ((C12Ejr * 100)+C12Pdo) As C12EyP, rtrim(C07Nom) As C07Nom, rtrim(C08Nom) As C08Nom"

        ' A non-empty strFiltro is used as is. Modificar, EliminaReg and
        ' Graba_Nuevo_Comprobante_12 leave their key filter in it, so later reads on the same
        ' instance reuse that filter.
        If strFiltro = "" Then
            ' The unique id takes precedence. For example, C12IdeCpb = 40 yields "C12IdeCpb=40"
            ' and every other field is ignored.
            If C12IdeCpb > 0 Then
                strFiltro = "C12IdeCpb=" & C12IdeCpb
            Else
                ' Company is always filtered; each other key is added only when greater than zero.
                strFiltro = "C12Cia = " & C12Cia
                If C12Ejr > 0 Then strFiltro += " And C12Ejr = " & C12Ejr
                If C12Pdo > 0 Then strFiltro += " And C12Pdo = " & C12Pdo
                If C12Tip > 0 Then strFiltro += " And C12Tip = " & C12Tip
                If C12CPB > 0 Then strFiltro += " And C12Cpb = " & C12CPB
                If C12Sys.Length > 0 Then strFiltro += " And C12Sys = '" & Comillas(C12Sys) & "'"
            End If
        End If

        Dt12 = Conex.LeerDatos(strTabla, strCampos, strFiltro, "")

        ' Existe and the fields change only when a row is found. On an empty result the fields
        ' keep their previous values.
        If Dt12.Rows.Count > 0 Then
            Existe = True
            Dim xrow As DataRow = Dt12.Rows(0)
            CargarRegistro(xrow)
        End If
    End Sub

    Public Sub Arma_Auditoria()

        Existe = False

        ' Lists every header of company C12Cia whose details are missing a debit ('D') or credit
        ' ('H') side, whose debit and credit totals differ, or whose header amount C12Mon differs
        ' from the debit total.
        strLibre = "Select C12IdeCpb, C12Cia, C12Ejr, C12Mon, C12Can, " + _
                        "C13DebMon, C13DebCan, C13HabMon, C13HabCan, " + _
                        "'Tiene Errores ' as C12Err From " + Con12c + "a Left Join " + _
                        "(Select C13IdeCpb, Count(*) as C13DebCan, Sum(C13Mon) as C13DebMon " + vbCrLf + _
                        "                        From " + Con13d + "b " + vbCrLf + _
                        "                        Where C13DoH = 'D' Group by C13IdeCpb) " + vbCrLf + _
                        "                        b On b.C13IdeCpb = C12IdeCpb " + _
                        "Left Join (Select C13IdeCpb, Count(*) as C13HabCan, Sum(C13Mon) as C13HabMon " + vbCrLf + _
                        "                        From " + Con13d + "c " + vbCrLf + _
                        "                        Where C13DoH = 'H' Group by C13IdeCpb) " + vbCrLf + _
                        "                        c On c.C13IdeCpb = C12IdeCpb " + _
                        "Where a.C12Cia = " & C12Cia & " and (C13DebCan is null or C13HabCan is null or C13DebMon <> C13HabMon or C13DebCan < 1 or C13HabCan < 1 or C12Mon <> C13DebMon) "

        Dt12 = Conex.LeerLibre(strLibre)

        ' Existe here means at least one inconsistent comprobante was found. The C12 fields are
        ' not loaded from these rows.
        If Dt12.Rows.Count > 0 Then Existe = True

    End Sub
    ''' <summary>
    ''' Expects the columns produced by LeeReg's query, including C12EyP, C07Nom and C08Nom. Rows
    ''' from Arma_Auditoria lack them.
    ''' </summary>
    Public Sub CargarRegistro(ByRef wr As DataRow)
        'LLenar las propiedades de acuerdo a lo que viene desde la DB
        C12IdeCpb = wr("C12IDECPB")
        C12Cia = wr("C12CIA")
        C12Ejr = wr("C12EJR")
        C12Pdo = wr("C12PDO")
        C12Tip = wr("C12TIP")
        C12Nro = wr("C12NRO")
        C12CPB = wr("C12CPB")
        C12Feh = wr("C12FEH")
        C12Cod = wr("C12COD")
        C12Can = wr("C12CAN")
        C12St1 = wr("C12ST1")
        C12St2 = wr("C12ST2")
        C12Sys = wr("C12SYS")
        C12Mon = wr("C12MON")
        C12MonD = wr("C12MOND")
        C12User = wr("C12USER")
        C12FehM = wr("C12FEHM")
        C12EyP = wr("C12EyP")

        ' The left joins yield DBNull when no concept or type matches, so a single blank replaces
        ' it.
        If IsDBNull(wr("C07Nom")) Then
            C07Nom = " "
        Else
            C07Nom = wr("C07Nom")
        End If
        If IsDBNull(wr("C08Nom")) Then
            C08Nom = " "
        Else
            C08Nom = wr("C08Nom")
        End If
    End Sub

    Public Sub GrabaReg()
        ' IOerror starts as True, so an early exit for a missing id still reads as a failed write.
        IOerror = True
        If C12IdeCpb <= 0 Then Exit Sub

        PonAuditoria()

        strTabla = Con12c
        strCampos = "(C12IDECPB, C12CIA, C12EJR, C12PDO, C12TIP, C12NRO, C12CPB, C12FEH, C12COD, " +
                        "C12CAN, C12ST1, C12ST2, C12SYS, C12MON, C12MOND, C12USER, C12FEHM)"
        ' Text values go through Comillas so embedded quotes survive inside the SQL literals.
        strValores = "(" & C12IdeCpb & "; " & C12Cia & "; " & C12Ejr & ";" &
                        " " & C12Pdo & "; " & C12Tip & "; '" & C12Nro & "'; '" & C12CPB & "'; " &
                                "'" & Comillas(C12Feh) & "'; " & C12Cod & "; " & C12Can & "; " &
                                "'" & Comillas(C12St1) & "'; '" & Comillas(C12St2) & "'; '" & Comillas(C12Sys) & "'; " &
                                "" & C12Mon & "; " & C12MonD & "; '" & Comillas(C12User) & "'; " &
                                "'" & Comillas(C12FehM) & "')"
        ' The assembled list is passed through Separadores before Conex.WritDatos receives it.
        strValores = Separadores(strValores)
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub

    Public Sub Modificar()
        ' antes de grabar actualizo por las dudas la auditoria
        PonAuditoria()
        strTabla = Con12c
        ' The update targets only the row with this id. Every column except the id is rewritten
        ' from the current fields.
        strFiltro = "C12IdeCpb=" & C12IdeCpb

        strValores = ""
        strValores += "C12CIA = " & C12Cia & "; "
        strValores += "C12EJR = " & C12Ejr & "; "
        strValores += "C12PDO = " & C12Pdo & "; "
        strValores += "C12TIP = " & C12Tip & "; "
        strValores += "C12NRO = " & C12Nro & "; "
        strValores += "C12CPB = " & C12CPB & "; "
        strValores += "C12FEH = '" & Comillas(C12Feh) & "'; "
        strValores += "C12COD = " & C12Cod & "; "
        strValores += "C12CAN = " & C12Can & "; "
        strValores += "C12ST1 = '" & Comillas(C12St1) & "'; "
        strValores += "C12ST2 = '" & Comillas(C12St2) & "'; "
        strValores += "C12SYS = '" & Comillas(C12Sys) & "'; "
        strValores += "C12MON = " & C12Mon & "; "
        strValores += "C12MOND = " & C12MonD & "; "
        strValores += "C12USER = '" & Comillas(C12User) & "'; "
        strValores += "C12FEHM = '" & Comillas(C12FehM) & "'"
        strValores = Separadores(strValores)

        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub

    Public Sub EliminaReg()
        strTabla = Con12c
        strFiltro = "C12IdeCpb=" & C12IdeCpb
        ' Deletes the header row only. Its details are left to clCon13, as Elimina_Con12 does.
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
    End Sub
    Public Sub PonAuditoria()
        ' User y Fecha Modif
        C12User = SegSagu.wp03a.P03aNombre.Trim
        ' The user name is cut to at most 20 characters before it is stored.
        If C12User.Length > 20 Then C12User = C12User.Substring(0, 20)
        C12FehM = ConDTMem.wCon00a.C00Hoy
    End Sub
    Public Sub Pasa12a14()
        'asegurarse que este cargado Periodo Cod y Numero
        ' traemos todos los datos del registro actual

        ' primero copio a la 14 y despues elimino de la 12

        ww14 = New clCon14
        ' Any existing Con14 record with the same id is deleted first, so the following insert
        ' does not collide with it.
        ww14.C14IdeCpb = C12IdeCpb
        ww14.EliminaReg()

        ww14.C14IdeCpb = C12IdeCpb
        ww14.C14Cia = C12Cia
        ww14.C14Ejr = C12Ejr
        ww14.C14Pdo = C12Pdo
        ww14.C14Tip = C12Tip
        ww14.C14Nro = C12Nro
        ww14.C14CPB = C12CPB
        ww14.C14Feh = C12Feh
        ww14.C14Cod = C12Cod
        ww14.C14Can = C12Can
        ' Status 3 is the value Graba_Nuevo_Comprobante_12 requires before it will bring the
        ' comprobante back.
        ww14.C14St1 = 3
        ww14.C14St2 = C12St2
        ww14.C14Sys = C12Sys
        ww14.C14Mon = C12Mon
        ww14.C14MonD = C12MonD
        ww14.C14User = C12User
        ww14.C14FehM = C12FehM

        ww14.GrabaReg()
        ' traemos los Detalles

        ww13 = New clCon13
        ww13.Pasa13a15(C12IdeCpb)

        ' por fin eliminamos todo de la 12 y 13

        Elimina_Con12()
    End Sub

    Private Sub Elimina_Con12()

        ' Details are handled before the header, using the ww13 instance created in Pasa12a14.
        ww13.Reversa_Y_Elimina_Con13(C12IdeCpb)
        EliminaReg()

    End Sub

    Public Sub Graba_Nuevo_Comprobante_12(ByRef pC14Ide As Integer)
        'recibe el Ide del comp. que esta en estado 2 en con14
        ' o cuando se abre por la demodialogo

        HayError = False
        TxtError = ""
        ww14 = New clCon14
        ww14.C14IdeCpb = pC14Ide
        ww14.LeeReg()
        If Not ww14.Existe Then
            HayError = True
            TxtError = "No existe el Comprobante en Con14Cpb, con Ide Unico: " & pC14Ide
            DarMensaje()
            Exit Sub
        End If
        If ww14.C14St1 <> 3 Then
            HayError = True
            TxtError = "El Comprobante con Ide Unico: " & pC14Ide & vbCrLf & _
                       "Status: C14St1 debe ser = 3. (pendiente de actualizar)"
            DarMensaje()
            Exit Sub
        End If

        ww15 = New clCon15
        ww15.C15IdeCpb = pC14Ide
        ww15.LeeReg()
        If Not ww15.Existe Then
            HayError = True
            TxtError = "El Comprobante NO tiene asientos asociados. Ide.Unico: " & pC14Ide
            DarMensaje()
            Exit Sub
        End If

        ' paso cabecera y detalles
        Pasa14a12(ww14)
        ' If the header insert failed, the details and ledgers are not touched.
        If HayError Then Exit Sub
        ww13 = New clCon13
        ww13.Pasa15a13(ww15)

        ' actualizar los mayores, 
        ww11 = New clCon11s
        ' The ledger and total updates use the id carried by ww13 after Pasa15a13, adding the
        ' amounts with "+".
        ww11.Actualiza_Mayor(ww13.C13IdeCpb, "+")
        Dim ww11t As New clCon11t : ww11t.Actualiza_Con11Tot_Con13Det(ww13.C13IdeCpb)

        ' ahora cambio el Status del comprobante en la Con12
        strTabla = Con12c
        strFiltro = "C12IdeCpb=" & C12IdeCpb

        ' The header was written with status "9" by Pasa14a12. Only this last step, after details
        ' and ledgers are done, sets it to 1.
        strValores = "C12ST1 = 1"

        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub

    Public Sub Pasa14a12(ByRef pww14 As clCon14)

        HayError = False

        C12IdeCpb = pww14.C14IdeCpb
        C12Cia = pww14.C14Cia
        C12Ejr = pww14.C14Ejr
        C12Pdo = pww14.C14Pdo
        C12Tip = pww14.C14Tip
        C12Nro = pww14.C14Nro
        C12CPB = pww14.C14CPB
        C12Feh = pww14.C14Feh
        C12Cod = pww14.C14Cod
        C12Can = pww14.C14Can
        ' The header is written with status "9". Graba_Nuevo_Comprobante_12 changes it to 1 later.
        C12St1 = "9"
        C12St2 = pww14.C14St2
        C12Sys = pww14.C14Sys
        C12Mon = pww14.C14Mon
        C12MonD = pww14.C14MonD
        C12User = pww14.C14User
        C12FehM = pww14.C14FehM

        GrabaReg()

        ' On a failed insert, HayError lets the caller stop before copying details.
        If IOerror Then
            HayError = True
            TxtError = "No pude grabar el Comprobante en Tabla Con12Cpb"
            DarMensaje()
        End If
    End Sub
    Private Sub DarMensaje()
        ' Prefixes the current C12IdeCpb. In the early checks of Graba_Nuevo_Comprobante_12 that
        ' id has not yet been set from pC14Ide.
        TxtError = "I.D.: " & C12IdeCpb & vbCrLf & TxtError
        MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub
    Private Function Comillas(ByVal valor As String) As String
        ' Doubles each single quote for SQL literals, e.g. a'b becomes a''b.
        Return Replace(valor, "'", "''")
    End Function
End Class
