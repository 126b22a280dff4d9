' Keeps one address row of table Ges12 in public fields and moves it between those fields, the
' database through Conex, and the cached DataTable Dt12. Rows are keyed by the code in G12Cod plus
' the type letter in G12QUE. LeeReg and BuscarEnDt fill the fields through CargarRegistro.
' GrabaReg inserts a row, or hands over to ModificarReg when the key already exists. While the
' parent code is still 0, AgregarAlDt only queues rows in Dt12, and GrabarTodoElDt later writes
' them all under the real code and reloads.
Option Strict Off
Option Explicit On

Imports SaguComun

Public Class ClGes12

    Public strTabla, strCampos, strValores, strFiltro, strOrden As String
    Public Dt12 As DataTable = Nothing
    Public Dr() As DataRow
    Private dw As DataRow
    Private ww12 As ClGes12

    Public Existe As Boolean = False
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    Public TxtError As String = ""

    Private PrgTitulo As String

    Public G12Cod As Integer = 0
    Public G12QUE As String = " "
    Public G12DIR As String = " " 'Varchar(50)
    Public G12APT As String = " " 'Varchar(10)
    Public G12CIU As String = " " 'Varchar(30)
    ''' <summary>
    ''' State, ZIP and country start as the values ClinDTMem.wg02 holds when the object is created,
    ''' so a new address takes them unless the caller overwrites them.
    ''' </summary>
    Public G12EDO As String = ClinDTMem.wg02.G02EDO 'Varchar(40)
    Public G12ZIP As String = ClinDTMem.wg02.G02ZIP 'Varchar(20)
    Public G12Pais As String = ClinDTMem.wg02.G02Pais 'Varchar(40)
    Public G12User As String = SegSagu.Wp03a.P03aNombre
    Public G12FMod As String = ClinDTMem.wg00.G00Hoy 'SmallDateTime

    Sub New()
        PrgTitulo = "clGes12: Address "
        strTabla = "Ges12"
        strCampos = "*"
        strFiltro = ""
    End Sub

    ''' <summary>
    ''' Reads every row for G12Cod, or only the row of one type when G12QUE is not blank, ordered by
    ''' code and type; Existe reports a hit and the first row is copied into the fields. Text
    ''' columns come back right-trimmed, so column padding never reaches the fields.
    ''' </summary>
    Public Sub LeeReg()
        strTabla = "Ges12"
        strCampos = "G12Cod, G12Que, RTrim(G12Dir) as G12Dir,  RTrim(G12Apt) as G12Apt, RTrim(G12Ciu) as G12Ciu, RTrim(G12Edo) as G12Edo, RTrim(G12Zip) as G12Zip, RTrim(G12Pais) as G12Pais, RTrim(G12User) as G12User, G12FMod"

        strFiltro = "G12Cod = " & G12Cod
        G12QUE = G12QUE.Trim()
        ' A blank G12QUE trims to "" and drops the type condition, which is how AgregarAlDt and
        ' GrabarTodoElDt ask for every address of a code.
        If G12QUE.Length > 0 Then strFiltro &= " and G12Que = '" & EscTxt(G12QUE) & "'"
        strOrden = "Order by G12Cod, G12Que"

        Existe = False
        Dt12 = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt12.Rows.Count > 0 Then
            Existe = True
            Call CargarRegistro(Dt12.Rows(0))
        End If

    End Sub

    ''' <summary>
    ''' Every listed column must be present in wr and must not be null, because each value is
    ''' converted straight into a String or Integer field.
    ''' </summary>
    Public Sub CargarRegistro(ByRef wr As DataRow)
        G12Cod = wr.Item("G12COD")
        G12QUE = wr.Item("G12Que")
        G12DIR = wr.Item("G12Dir")
        G12APT = wr.Item("G12APT")
        G12CIU = wr.Item("G12Ciu")
        G12EDO = wr.Item("G12Edo")
        G12ZIP = wr.Item("G12Zip")
        G12Pais = wr.Item("G12Pais")
        G12User = wr.Item("G12User")
        G12FMod = wr.Item("G12FMod")
    End Sub

    Public Sub GrabaReg()
        ' Code 0 means the parent has no key yet, so nothing is written and HayError is raised;
        ' AgregarAlDt queues such rows in Dt12 instead of calling this.
        If G12Cod = 0 Then
            HayError = True
            Return
        End If
        ' A separate instance probes for the key, so this object's fields and Dt12 are not
        ' disturbed by the lookup.
        ww12 = New ClGes12
        ww12.G12Cod = G12Cod
        ww12.G12QUE = G12QUE
        ww12.LeeReg()
        ' Updates only when the row found has the same trimmed type, otherwise inserts. For
        ' example G12QUE " " trims to "", so the probe reads any row of the code, and that row
        ' counts as a match only if its type is blank too.
        If ww12.Existe AndAlso ww12.G12QUE.Trim() = G12QUE.Trim() Then
            ModificarReg()
            Return
        End If

        PonAuditoria()
        strTabla = "Ges12"
        strCampos = "(G12COD, G12Que, G12Dir, G12Apt, G12Ciu, G12Edo, G12Zip, G12Pais, G12User, G12FMod)"
        strValores = "(" & G12Cod & "; '" & EscTxt(G12QUE) & "'; '" & EscTxt(G12DIR) & "'; '" & EscTxt(G12APT) & "'; '" &
                         EscTxt(G12CIU) & "'; '" & EscTxt(G12EDO) & "'; '" & EscTxt(G12ZIP) & "'; '" & EscTxt(G12Pais) & "'; '" &
                         EscTxt(G12User) & "'; '" & EscTxt(G12FMod) & "')"

        ' Values are joined with ';'; outside quoted text, commas become periods and ';' commas.
        ' Text typed by the user is kept: "Main St, 4" is stored as typed.
        strValores = Separadores(strValores)
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)

    End Sub

    ''' <summary>
    ''' Rewrites every address and audit column of the row matched by code and type; the key columns
    ''' appear only in the filter, so they never change here.
    ''' </summary>
    Public Sub ModificarReg()

        PonAuditoria()

        strTabla = "Ges12"
        strValores = "G12Dir = '" & EscTxt(G12DIR) & "'; " &
                     "G12Apt = '" & EscTxt(G12APT) & "'; " &
                     "G12Ciu = '" & EscTxt(G12CIU) & "'; " &
                     "G12Edo = '" & EscTxt(G12EDO) & "'; " &
                     "G12Zip = '" & EscTxt(G12ZIP) & "'; " &
                     "G12Pais = '" & EscTxt(G12Pais) & "'; " &
                     "G12USER = '" & EscTxt(G12User) & "'; " &
                     "G12FMod = '" & EscTxt(G12FMod) & "'"
        strFiltro = "G12Cod = " & G12Cod & " and G12Que = '" & EscTxt(G12QUE) & "'"

        Call ModificarInterno()
    End Sub

    ''' <summary>
    ''' Converts the ';'-joined SET list with Separadores and runs the update with strTabla and
    ''' strFiltro exactly as the caller left them.
    ''' </summary>
    Public Sub ModificarInterno()
        '.-Conversiones adicionales antes de Grabar
        IOerror = False
        strValores = Separadores(strValores)
        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub

    ''' <summary>
    ''' Removes every address of the code, or only those of one type. The test is against exactly "
    ''' " with no trim, so an empty G12QUE still adds the condition Que = ''.
    ''' </summary>
    Public Sub EliminarReg()
        strTabla = "Ges12"
        strFiltro = "G12Cod = " & G12Cod
        If G12QUE <> " " Then strFiltro &= " and G12Que = '" & EscTxt(G12QUE) & "'"
        IOerror = False
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
    End Sub

    ''' <summary>
    ''' Stamps who and when: the session user name, trimmed and cut to 20 characters (a 25-character
    ''' name keeps its first 20), plus the date value held by ClinDTMem.wg00.
    ''' </summary>
    Public Sub PonAuditoria()
        G12User = SegSagu.Wp03a.P03aNombre.Trim()
        If G12User.Length > 20 Then G12User = G12User.Substring(0, 20)
        G12FMod = ClinDTMem.wg00.G00Hoy
    End Sub

    ''' <summary>
    ''' Doubles single quotes so text can sit inside a quoted SQL literal, for example O'Hara
    ''' becomes O''Hara; Nothing becomes an empty string.
    ''' </summary>
    Private Shared Function EscTxt(ByVal pVal As String) As String
        If pVal Is Nothing Then Return ""
        Return pVal.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Finds code and type among the cached rows with DataTable.Select, without a database call;
    ''' Existe stays False when Dt12 is missing or empty.
    ''' </summary>
    Public Sub BuscarEnDt()
        Existe = False
        If Dt12 Is Nothing Then Return
        If Dt12.Rows.Count < 1 Then Return
        strFiltro = "G12Cod = " & G12Cod & " and G12Que = '" & EscTxt(G12QUE) & "'"
        Dr = Dt12.Select(strFiltro)
        If Dr.Length > 0 Then
            Existe = True
            Call CargarRegistro(Dr(0))
        End If
    End Sub

    ''' <summary>
    ''' With a real code the row goes straight to the database and Dt12 is reloaded. With code 0 the
    ''' row is only appended to Dt12, which must already exist, for example from an earlier LeeReg.
    ''' </summary>
    Public Sub AgregarAlDt()
        HayError = False
        PonAuditoria()

        If G12Cod > 0 Then
            GrabaReg()
            ' Blanking the type makes LeeReg return every address of the code, not only the one
            ' just saved.
            G12QUE = " "
            Call LeeReg()
        Else
            dw = Dt12.NewRow
            dw("G12Cod") = G12Cod
            dw("G12Que") = G12QUE
            dw("G12Dir") = G12DIR
            dw("G12Apt") = G12APT
            dw("G12Ciu") = G12CIU
            dw("G12Edo") = G12EDO
            dw("G12Zip") = G12ZIP
            dw("G12Pais") = G12Pais
            dw("G12User") = G12User
            dw("G12FMod") = G12FMod

            Dt12.Rows.Add(dw)
            ' AcceptChanges marks the queued row as unchanged; queued rows reach the database only
            ' through GrabarTodoElDt.
            Dt12.AcceptChanges()

        End If
    End Sub

    ''' <summary>
    ''' Writes each queued row under the parent code G11Cod through GrabaReg, so keys that already
    ''' exist are updated, then reloads Dt12 for that code. Each pass overwrites this object's
    ''' fields and reuses the dw field.
    ''' </summary>
    Public Sub GrabarTodoElDt(ByVal G11Cod As Integer)
        HayError = False
        If Not Dt12 Is Nothing Then
            For Each dw In Dt12.Rows
                Call CargarRegistro(dw)
                G12Cod = G11Cod
                GrabaReg()
            Next
        End If
        G12QUE = " "
        Call LeeReg()
    End Sub

End Class
