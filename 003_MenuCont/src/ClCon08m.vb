' Keeps per-company accounting counters in one table row per company, type, year and period, and
' hands out the next number. NuevoNumeroCpb and NuevoNumeroAut read the row with LeeReg, insert it
' with zero counters through GrabaReg if it is missing, then raise one counter with an update that
' only matches while the counter still holds the value just read. If that update touches no rows,
' the loop reads again and retries. The public fields carry the key and counter values between
' these calls, and ConDTMem supplies the current date.
Option Strict Off
Option Explicit On

Public Class clCon08m

    '***************************************************************************
    '*   TABLA Y FUNCIONES  DE  ACCESO  AL  REGISTRO 08M
    '*
    '*   CODIGOS CORRELATIVOS CONTABLES
    '***************************************************************************
    Private strTabla As String
    Private strCampos As String
    Private strValores As String
    Private strFiltro As String
    Private strOrden As String

    Public Dt08m As DataTable = Nothing
    Public Existe As Boolean = False
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    Public TxtError As String = ""
    '*************************************************
    '*   C A M P O S   D E L   R E G I S T R O       *
    '*------------------------------------------------
    Public C08Cia2 As Int32 = 0
    Public C08Tip2 As Int32 = 0
    Public C08Ejr2 As Int32 = 0
    Public C08Pdo2 As Int32 = 0
    Public C08Nro2 As Int32 = 0
    Public C08Cpb2 As Int32 = 0
    Public C08Fech As String = " "
    Public C08Hora As String = "00.00.00"
    '*================================================
    Private wFilt As String
    Private wRow() As DataRow
    Private tCon08m As String = "Con08M "
    '*================================================
    '      C O N S T R U C T O R   D E   L A   C L A S E
    '------------------------------------------------
    Public Sub New(Optional ByRef pDtMem As LanmedexDt = Nothing)
        '-----------------------------------------
        '   Asignar datos en memoria si no existen
        '----------------------------
        If ConDTMem Is Nothing Then ConDTMem = pDtMem

        ' When the engine setting is 3, the table name gets a prefix taken from
        ' SegSagu.Wp01a.P01LConD.
        If Conex.parCualMotor = 3 Then
            tCon08m = SegSagu.Wp01a.P01LConD + "." + tCon08m
        End If
        strTabla = tCon08m
        strCampos = "*"
    End Sub
    '*================================================
    Public Sub LeeReg()
        Existe = False
        strTabla = tCon08m
        strCampos = "*"
        strFiltro = "C08CIA2=" & C08Cia2 & _
               " and C08Tip2=" & C08Tip2 & _
               " and C08Ejr2=" & C08Ejr2 & _
               " and C08Pdo2=" & C08Pdo2
        Dt08m = Conex.LeerDatos(strTabla, strCampos, strFiltro, "")
        ' Only the first matching row is loaded into the fields. When no row matches, the fields
        ' keep their previous values.
        If Dt08m.Rows.Count > 0 Then
            Existe = True
            CargarRegistro(Dt08m.Rows(0))
        End If
    End Sub
    '*
    Public Sub CargarRegistro(ByRef wr As DataRow)
        ' This overwrites the key fields as well. Option Strict Off lets each column value convert
        ' implicitly to the field's type.
        C08Cia2 = wr.Item("C08CIA2")
        C08Tip2 = wr.Item("C08Tip2")
        C08Ejr2 = wr.Item("C08Ejr2")
        C08Pdo2 = wr.Item("C08Pdo2")
        C08Nro2 = wr.Item("C08Nro2")
        C08Cpb2 = wr.Item("C08Cpb2")
        C08Fech = wr.Item("C08Fech")
        C08Hora = wr.Item("C08Hora")
    End Sub
    '*
    Public Sub GrabaReg()
        ' Every inserted row is stamped with the current date from ConDTMem and a fixed zero hour.
        C08Fech = ConDTMem.wCon00a.C00Hoy
        C08Hora = "00.00.00"
        strTabla = tCon08m
        strCampos = "(C08CIA2, C08Tip2, C08EJR2, C08PDO2, C08NRO2, C08CPB2, C08FECH, C08HORA)"
        strValores = "(" & C08Cia2 & "; " & _
                           C08Tip2 & "; " & _
                           C08Ejr2 & "; " & _
                           C08Pdo2 & "; " & _
                           C08Nro2 & "; " & _
                           C08Cpb2 & "; " & _
                   "'" & C08Fech & "'; " & _
                   "'" & C08Hora & "')"
        strValores = Separadores(strValores)
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub
    '*
    Public Sub ModificarCpb()
        Auditoria()
        strTabla = tCon08m
        ' The increment happens in SQL. The filter also requires C08CPB2 to equal the value read,
        ' so if another writer raised it first, no row matches.
        strValores = "C08CPB2 = (C08Cpb2 + 1); "
        strValores += "C08FECH = '" + ConDTMem.wCon00a.C00Hoy + "'; "
        strValores += "C08HORA = '" + C08Hora + "'"
        strFiltro = "C08CIA2=" & C08Cia2 & _
               " and C08Tip2=" & C08Tip2 & _
               " and C08Ejr2=" & C08Ejr2 & _
               " and C08Pdo2=" & C08Pdo2 & _
               " AND C08CPB2=" & C08Cpb2
        ' Modificar negates the result of UpdaDatos, unlike WritDatos and DeltDatos, whose results
        ' go into IOerror directly.
        IOerror = Modificar()
    End Sub
    '*
    Public Sub ModificarAut()
        Auditoria()
        strTabla = tCon08m
        ' This works the same way as ModificarCpb, but on C08NRO2, and the filter matches on the
        ' C08NRO2 value read.
        strValores = "C08NRO2 = (C08NRO2 + 1); "
        strValores += "C08FECH = '" + ConDTMem.wCon00a.C00Hoy + "'; "
        strValores += "C08HORA = '" + C08Hora + "'"
        strFiltro = "C08CIA2=" & C08Cia2 & _
               " and C08Tip2=" & C08Tip2 & _
               " and C08Ejr2=" & C08Ejr2 & _
               " and C08Pdo2=" & C08Pdo2 & _
               " AND C08NRO2=" & C08Nro2
        IOerror = Modificar()
    End Sub
    Public Function Modificar() As Boolean
        ' Values are joined with ";" so they survive the comma-to-dot swap. Outside quoted text a
        ' comma becomes a dot before ";" turns into the SQL separator.
        strValores = Separadores(strValores)
        Return Not Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Function
    Public Sub EliminaReg()
        strTabla = tCon08m
        ' There is no counter in this filter, so it deletes the whole row for the company, type,
        ' year and period.
        strFiltro = "C08CIA2=" & C08Cia2 & _
               " and C08Tip2=" & C08Tip2 & _
               " and C08Ejr2=" & C08Ejr2 & _
               " and C08Pdo2=" & C08Pdo2
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
    End Sub
    '*
    Public Sub NuevoNumeroCpb()
        ' A zero year or period is replaced by a fixed default before the row is looked up.
        If C08Ejr2 = 0 Then C08Ejr2 = 2021
        If C08Pdo2 = 0 Then C08Pdo2 = 99
        C08Cpb2 = 0
        '---------------------------------------
        '   Consecutivo de comprobantes
        '---------------------
        Do
            LeeReg()
            If Not Existe Then 'Preparar primer registro
                C08Nro2 = 0
                C08Cpb2 = 0
                GrabaReg()
                Existe = True
            End If
            '********************************************
            '*   Actualizar campo consecutivo
            ModificarCpb()
            C08Cpb2 += 1
            If Conex.CantRegAct > 0 Then
                Exit Do
            End If
        Loop
    End Sub
    '*
    Public Sub NuevoNumeroAut()
        If C08Ejr2 = 0 Then C08Ejr2 = 2021
        ' The period is forced to 0, so this counter lives in a separate row from the per-period
        ' voucher rows.
        C08Pdo2 = 0
        '--------------------------------------
        '   Consecutivo del sub-archivo
        '----------------------------
        Do
            LeeReg()
            If Not Existe Then 'Preparar primer registro
                C08Nro2 = 0
                C08Cpb2 = 0
                GrabaReg()
                Existe = True
            End If
            '************************************************
            '*   Actualizar campo Docto Consecutivo
            ModificarAut()
            C08Nro2 += 1
            ' The loop only ends once the update reports affected rows, so a lost race costs one
            ' more read-and-update round.
            If Conex.CantRegAct > 0 Then
                Exit Do
            End If
        Loop
    End Sub
    ''' <summary>
    ''' This runs before every counter update, so both the date and the hour written are refreshed.
    ''' </summary>
    Private Sub Auditoria()
        C08Fech = ConDTMem.wCon00a.C00Hoy
        C08Hora = "00.00.00"
    End Sub
End Class
