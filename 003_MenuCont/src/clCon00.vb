' Keeps one row of counters and control values in the Con00 table, mirrored in the public C00
' fields. LeeReg loads that row and inserts one built from the current field values when none
' exists. For updates, callers fill strValores with "column = value" pairs and then call
' ModificarReg. Nuevo_Numero hands out the next number of a counter column through a conditional
' update that retries. VerificaFecha runs Auditar_Contadores when the stored day is behind today,
' and that raises each counter to the highest number already used in the related tables. All
' database work goes through the shared Conex.
Option Explicit On

Imports HsUtil

Public Class clCon00
    Public strTabla As String
    Public strCampos As String
    Public strFiltro As String
    Public strOrden As String
    Public StrLibre As String = ""
    Public strValores As String = ""

    Public Dt00 As DataTable = Nothing 'Muestra el datatable 

    Public Existe As Boolean = False
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    Public TxtError As String = ""

    ''' <summary>
    ''' Working values used only by VerificaFecha and Nuevo_Numero, kept between calls as instance
    ''' state.
    ''' </summary>
    Private wFecha As Date
    Private NroLeido As Integer
    Private NroNuevo As Integer

    Private PrgTitulo As String = "clCon00: Numeradores (Parametros)"

    Public C00Ide As String = "1"
    Public C00Hoy As String = "2017-07-14"
    Public C00Hora As String = "12.00.00"
    Public C00Version As String = "*"
    Public C00IdeCpb As Integer = 0
    Public C00IdeMov As Integer = 0
    Public C00IdeAut1 As Integer = 0
    Public C00IdeAut2 As Integer = 0
    Public C00Cpt As Integer = 0
    Public C00Mem As Integer = 0

    ''' <summary>
    ''' Every table name ends in a space so that concatenated SQL text keeps its words apart; the
    ''' constructor may prefix them.
    ''' </summary>
    Private Con00t As String = "Con00 "

    ''' <summary>
    ''' Tables and columns read by Auditar_Contadores to find the highest number already in use for
    ''' each counter.
    ''' </summary>
    Private Con07c As String = "Con07Cpt "
    Private Con12c As String = "Con12Cpb "
    Private Con13d As String = "Con13Det "
    Private Con14c As String = "Con14Cpb "
    Private Con15d As String = "Con15Det "
    Private Con16c As String = "Con16Cpb "
    Private Con17d As String = "Con17Det "
    Private Con18c As String = "Con18Cpb "
    Private Con19d As String = "Con19Det "

    Public Sub New()
        ' A connection for "CON" is created only when none exists, so a connection set up
        ' elsewhere is reused.
        If SaguComun.Conex Is Nothing Then SaguComun.Conex = New LanmedexConex("CON")

        ' For motor "3" each table name becomes the trimmed P01LConD value, a dot and the name,
        ' e.g. "X.Con00 ".
        If Conex.parCualMotor = "3" Then
            Con00t = SegSagu.Wp01a.P01LConD.Trim & "." & Con00t

            Con07c = SegSagu.Wp01a.P01LConD.Trim & "." & Con07c
            Con12c = SegSagu.Wp01a.P01LConD.Trim & "." & Con12c
            Con13d = SegSagu.Wp01a.P01LConD.Trim & "." & Con13d
            Con14c = SegSagu.Wp01a.P01LConD.Trim & "." & Con14c
            Con15d = SegSagu.Wp01a.P01LConD.Trim & "." & Con15d
            Con16c = SegSagu.Wp01a.P01LConD.Trim & "." & Con16c
            Con17d = SegSagu.Wp01a.P01LConD.Trim & "." & Con17d
            Con18c = SegSagu.Wp01a.P01LConD.Trim & "." & Con18c
            Con19d = SegSagu.Wp01a.P01LConD.Trim & "." & Con19d
        End If

        strTabla = Con00t
        strCampos = "*"
    End Sub

    Public Sub LeeReg()
        Existe = False
        strTabla = Con00t
        strCampos = "*"
        ' The row is chosen by the current C00Ide field, so callers set it before LeeReg.
        strFiltro = "C00Ide = '" & C00Ide & "'"
        Dt00 = Conex.LeerDatos(strTabla, strCampos, strFiltro, "")

        If Dt00.Rows.Count > 0 Then
            Existe = True
            CargarRegistro(Dt00.Rows(0))
        Else
            ' With no row found, the current field values (the defaults on a fresh instance) are
            ' inserted. Existe is then set True, and the outcome of the write is left in IOerror.
            GrabaReg()
            Existe = True
        End If
    End Sub

    Public Sub CargarRegistro(ByRef wr As DataRow)
        C00Ide = wr("C00Ide")
        C00Hoy = wr("C00Hoy")
        C00Hora = wr("C00Hora")
        C00Version = wr("C00Version")
        C00IdeCpb = wr("C00IdeCpb")
        C00IdeMov = wr("C00IdeMov")
        C00IdeAut1 = wr("C00IdeAut1")
        C00IdeAut2 = wr("C00IdeAut2")
        C00Cpt = wr("C00Cpt")
        C00Mem = wr("C00Mem")
    End Sub

    Public Sub GrabaReg()
        strTabla = Con00t
        strCampos = "(C00Ide, C00Hoy, C00Hora, C00Version, " &
                    "C00IdeCpb, C00IdeMov, C00IdeAut1, C00IdeAut2, C00Cpt, C00Mem)"

        ' Values are split with ';' first. Outside quoted text any ',' then becomes '.', and only then
        ' does ';' become ','. A comma inside a text value is stored as typed.
        strValores = "('" & C00Ide & "'; '" & C00Hoy & "'; '" & C00Hora & "'; '" & C00Version & "'; " &
                                C00IdeCpb & "; " & C00IdeMov & "; " & C00IdeAut1 & "; " & C00IdeAut2 & "; " & C00Cpt & "; " & C00Mem & ")"
        strValores = Separadores(strValores)

        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub

    Public Sub ModificarReg()
        ' Six characters or fewer, such as an empty strValores, skips the update, so callers must
        ' fill strValores before calling.
        If strValores.Length > 6 Then
            strTabla = Con00t
            strFiltro = "C00Ide = '" & C00Ide & "'"
            ModificarInterno()
        End If
    End Sub

    Private Sub ModificarInterno()
        IOerror = False
        ' The "col = val; col = val" pairs go through the same separator conversion as inserted
        ' values before the update.
        strValores = Separadores(strValores)
        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub

    Public Sub EliminarReg()
        strTabla = Con00t
        strFiltro = "C00Ide = '" & C00Ide & "'"
        IOerror = False
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
    End Sub

    Public Sub VerificaFecha()
        wFecha = DateTime.Now
        ' Both dates are yyyy-MM-dd text, so the string comparison below follows calendar order.
        Dim wHoy As String = Format(wFecha, "yyyy-MM-dd")
        C00Hora = Format(wFecha, "HH:mm:ss")

        If wHoy > C00Hoy Then
            Auditar_Contadores()
            ' For motor "3" the stored day is not advanced here, so later calls keep finding it
            ' behind today and keep auditing.
            If Not Conex.parCualMotor = "3" Then
                C00Hoy = wHoy
                C00Hora = Format(wFecha, "HH:mm:ss")
                strValores = "C00Hoy = '" & C00Hoy & "'; C00Hora = '" & C00Hora & "'"
                ModificarReg()
            End If
        End If
    End Sub

    Public Sub Nuevo_Numero(ByRef pNumero As Integer, pCampo As String)
        ' -1 is only seen if the loop never completes; each success overwrites it.
        pNumero = -1
        pCampo = pCampo.Trim.ToUpper

        Do
            strTabla = Con00t
            strCampos = pCampo
            ' The counter row is always the one with C00Ide '1', whatever the C00Ide field holds,
            ' and that row must exist before Rows(0) is read.
            strFiltro = "C00Ide = '1'"
            Dt00 = Conex.LeerDatos(strTabla, strCampos, strFiltro, "")
            NroLeido = CInt(Dt00.Rows(0).Item(0))
            NroNuevo = NroLeido + 1

            strValores = pCampo & " = " & NroNuevo
            ' The update matches only if the column still holds the value just read. Example: read
            ' 41, write 42 where the column = 41; if another writer already stored 42, no row
            ' changes, the loop rereads 42 and tries 43.
            strFiltro = "C00Ide ='1' and " & pCampo & " = " & NroLeido
            Conex.UpdaDatos(strTabla, strValores, strFiltro)

            ' CantRegAct reports the rows changed by the last update; zero means the value moved
            ' meanwhile and the read-increment cycle repeats.
            If Conex.CantRegAct > 0 Then
                pNumero = NroNuevo
                Exit Do
            End If
        Loop

    End Sub

    Public Sub Auditar_Contadores()
        ' Arguments are taken at each call, and a raise reloads the fields through LeeReg.
        ' Example: C00IdeCpb 100 with Con12 holding 105 becomes 105, and the Con14 check then
        ' starts from 105.
        Verificar_Ultimo_Usado("C00IdeCpb", C00IdeCpb, Con12c, "C12IdeCpb ")
        Verificar_Ultimo_Usado("C00IdeCpb", C00IdeCpb, Con14c, "C14IdeCpb ")
        Verificar_Ultimo_Usado("C00IdeCpb", C00IdeCpb, Con16c, "C16IdeCpb ")

        Verificar_Ultimo_Usado("C00IdeMov", C00IdeMov, Con13d, "C13IdeMov ")
        Verificar_Ultimo_Usado("C00IdeMov", C00IdeMov, Con15d, "C15IdeMov ")
        Verificar_Ultimo_Usado("C00IdeMov", C00IdeMov, Con17d, "C17IdeMov ")

        Verificar_Ultimo_Usado("C00Cpt", C00Cpt, Con07c, "C07Cod ")
    End Sub

    Public Sub Verificar_Ultimo_Usado(pC00Campo As String, pNroC00 As Integer, pTabla As String, pCampo As String)
        ' Only values at or above the counter are fetched, highest first, so the first row is the
        ' largest number in use.
        StrLibre = "Select " & pCampo & " From " & pTabla & " Where " & pCampo & " >= " & pNroC00 &
                   " Order by " & pCampo & "Desc"

        Dim tt As DataTable = Conex.LeerLibre(StrLibre)
        Dim NroTabla = 0

        ' No row leaves NroTabla at 0, which never exceeds a counter of zero or more, so nothing
        ' is written.
        If tt.Rows.Count > 0 Then
            NroTabla = CInt(tt.Rows(0)(0))
        End If

        If NroTabla > pNroC00 Then
            strTabla = Con00t
            strValores = pC00Campo & " = " & CStr(NroTabla)
            strFiltro = "C00Ide = '1'"
            Conex.UpdaDatos(strTabla, strValores, strFiltro)
            ' Reloading refreshes every C00 field from the database, including C00Hoy and C00Hora.
            LeeReg()
        End If

    End Sub

    Public Function ValidaVersion(pVersion) As String
        HayError = False
        TxtError = ""

        Dim wVersion As String = pVersion
        wVersion = wVersion.Trim
        ' Empty text on either side becomes a single space so the two versions still compare as
        ' strings.
        If wVersion.Length < 1 Then wVersion = " "
        C00Version = C00Version.Trim
        If C00Version.Length < 1 Then C00Version = " "

        ' A stored version that sorts below the caller's is replaced by it and persisted; a higher
        ' one yields the message; equal values return an empty string.
        If C00Version < wVersion Then ' debe auto Actualizarse
            C00Version = wVersion

            strValores = "C00Version = '" & wVersion & "'"
            ModificarReg()
        Else
            If C00Version > wVersion Then
                TxtError = "ClCon00a-La Version de su Sistema ha Cambiado. Pida la: " & C00Version
                HayError = True
            End If

        End If

        ValidaVersion = TxtError
    End Function


End Class
