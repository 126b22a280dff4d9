' Reads, inserts, updates and deletes rows of the Con32Bco table for one account key (C32Cia,
' C32Bco, C32Cta), sending SQL text built by concatenation through Conex. The public C32 fields
' act both as the current row and as the values that every filter and insert is built from.
' Callers set them, call a method, then read back Dt32, Existe, IOerror or the reloaded fields.
' Rows with C32Org 1 are copied in from clCon13 data, and LeeReg labels every other origin "Bco.".
' Hacer_Conciliacion_Bco sets C32Clb2 on each C32Nro whose signed amounts net to zero, and
' ModificarPorFinConciliacion then moves that mark into C32Clb1.
Option Strict Off
Option Explicit On

Imports SaguComun

Public Class clCon32
    ''' <summary>
    ''' Created anew only in ModificarReferencia, to pass a changed reference on to the matching
    ''' clCon13 record.
    ''' </summary>
    Private wC13d As clCon13 = Nothing
    '-------------------------------------------------------------------
    Public strTabla As String
    ''' <summary>
    ''' LeeReg fills strCampos and strOrden with its defaults only when they are empty, so a value
    ''' left by an earlier call on the same object is reused.
    ''' </summary>
    Public strCampos As String
    Public strValores As String
    Public strFiltro As String
    Public strOrden As String = ""
    Public strLibre As String = ""

    Public Dt32 As DataTable = Nothing
    Public Existe As Boolean = False
    ''' <summary>
    ''' Starts True, and only UbicarEnDt sets it False, when it finds exactly one match.
    ''' </summary>
    Public HayError As Boolean = True
    Public IOerror As Boolean = False
    Public HayConex As Boolean = False

    Public TxtError As String
    '=======================================================

    Private wFilt As String
    Private wr() As DataRow

    ''' <summary>
    ''' Current row. Set these as keys before a read, update or delete; CargarRegistro overwrites
    ''' them after a read.
    ''' </summary>
    Public C32Cia As Integer = 0
    Public C32Bco As Integer = 0
    Public C32Cta As Integer = 0
    Public C32Org As Integer = 1
    Public C32Ord As Integer = 0
    Public C32Nro As Integer = 0
    Public C32Ejr As Integer = 2000
    Public C32Pdo As Integer = 1
    Public C32Mon As Decimal = 0
    Public C32DoH As String = "D"
    Public C32Clb1 As Integer = 0
    Public C32Clb2 As Integer = 0
    Public C32Tip As Integer = 0
    Public C32Cpb As Integer = 0
    Public C32Memo As String = " "
    Public C32FehR As String = ConDTMem.wCon00a.C00Hoy
    Public C32IdeCpb As Integer = 0
    Public C32IdeMov As Integer = 0

    ''' <summary>
    ''' Display values computed in LeeReg. GrabaReg does not write them.
    ''' </summary>
    Public C32Deb As Decimal = 0
    Public C32Hab As Decimal = 0
    Public C32Sal As Decimal = 0
    Public C32EyP As String = ""
    Public C32OrgN As String = ""
    Public C32Clb2N As String = ""
    ''' <summary>
    ''' The trailing space lets callers append the alias "a " or the word "where" straight after the
    ''' table name.
    ''' </summary>
    Private tCon32b As String = "Con32Bco "

    Public Sub New()
        ' With engine 3 the table name is prefixed with the value of P01LConD and a dot.
        If Conex.parCualMotor = 3 Then
            tCon32b = SegSagu.Wp01a.P01LConD & "." & tCon32b
        End If
        Me.strTabla = ""
        Me.strCampos = ""
        Me.strFiltro = ""
        Me.strOrden = ""
        Me.strValores = ""
    End Sub

    Public Sub LeeReg()
        Dim wSumMon As Decimal
        Dim rws32 As DataRow
        Dim ww As String

        Me.Existe = False
        Me.strTabla = Me.tCon32b & "a "
        If Me.strCampos = "" Then
            ' These constant columns give Dt32 slots for the values the loop below computes, under
            ' the names CargarRegistro reads.
            Me.strCampos = "a.*, 0.0 AS C32Deb, 0.0 as C32HAB, 0.0 as C32SAL, ' ' as C32EyP, ' ' as C32OrgN, ' ' as C32Clb2N "
        End If

        Me.strFiltro = "C32CIA = " & Me.C32Cia & " And C32Bco = " & Me.C32Bco &
                                       " And C32Cta = " & Me.C32Cta
        ' A value of 99 or more for C32Org, C32Clb1 or C32Clb2 drops that condition. With the
        ' defaults, only C32Org 1 rows with both marks at 0 are read.
        If Me.C32Org < 99 Then
            Me.strFiltro += " And C32ORG = " & Me.C32Org
        End If
        If Me.C32Clb1 < 99 Then
            Me.strFiltro += " And C32Clb1 = " & Me.C32Clb1
        End If
        If Me.C32Clb2 < 99 Then
            Me.strFiltro += " And C32Clb2 = " & Me.C32Clb2
        End If
        ' C32Ord, C32Nro and C32IdeMov narrow the filter only when they are above zero.
        If Me.C32Ord > 0 Then
            Me.strFiltro += " And C32ORD=" & Me.C32Ord
        End If
        If Me.C32Nro > 0 Then
            Me.strFiltro += " And C32NRO=" & Me.C32Nro
        End If
        If Me.C32IdeMov > 0 Then
            Me.strFiltro += " And C32IdeMov = " & Me.C32IdeMov
        End If

        If Me.strOrden = "" Then
            Me.strOrden = "Order by C32Cia, C32Bco, C32Cta, C32Nro, C32Org, C32Doh "
        End If
        Me.Dt32 = Conex.LeerDatos(Me.strTabla, Me.strCampos, Me.strFiltro, Me.strOrden)
        If Me.Dt32.Rows.Count > 0 Then
            Me.Existe = True
            wSumMon = 0
            ' Walks the rows in ORDER BY sequence and puts C32Mon into C32Deb when C32DoH is "D",
            ' otherwise into C32Hab. C32Sal keeps a running balance of debits minus credits: D 100
            ' followed by H 30 gives balances of 100 and 70.
            For Each rws32 In Me.Dt32.Rows
                If rws32("C32DoH") = "D" Then
                    rws32("C32Deb") = rws32("C32Mon")
                    rws32("C32Hab") = 0
                Else
                    rws32("C32Hab") = rws32("C32Mon")
                    rws32("C32Deb") = 0
                End If
                wSumMon = wSumMon + rws32("C32Deb") - rws32("C32Hab")
                rws32("C32Sal") = wSumMon
                ' With a four-digit C32Ejr E, C32Pdo 3 gives "E-03", which is 7 characters and
                ' kept. C32Pdo 11 gives "E-011", and Remove(5,1) drops the zero after the dash to
                ' give "E-11".
                ww = rws32("C32Ejr").ToString & "-0" & rws32("C32Pdo").ToString
                If ww.Length > 7 Then ww = ww.Remove(5, 1)
                rws32("C32EyP") = ww
                If rws32("C32Org") = 1 Then
                    rws32("C32OrgN") = "Con."
                Else
                    rws32("C32OrgN") = "Bco."
                End If
                ' C32Clb2N stays blank unless the C32Clb2 mark is above zero.
                If rws32("C32Clb2") > 0 Then
                    rws32("C32Clb2N") = "ok"
                End If
            Next
            ' Marks the computed values as unchanged, so the table shows no pending edits.
            Me.Dt32.AcceptChanges()
            Dim rws32_ = Me.Dt32.Rows(0)
            ' The first row also fills the public fields, replacing the keys the caller set.
            Me.CargarRegistro(rws32_)
        End If
    End Sub

    ''' <summary>
    ''' Copies the row into the public fields with implicit conversion (Option Strict Off). A DBNull
    ''' in any of the first eighteen columns raises an error, because they are outside the Try.
    ''' </summary>
    Public Sub CargarRegistro(ByRef wr As DataRow)
        Me.C32Cia = wr("C32CIA")
        Me.C32Bco = wr("C32Bco")
        Me.C32Cta = wr("C32CTA")
        Me.C32Org = wr("C32Org")
        Me.C32Ord = wr("C32Ord")
        Me.C32Nro = wr("C32Nro")
        Me.C32Ejr = wr("C32EJR")
        Me.C32Pdo = wr("C32PDO")
        Me.C32Mon = wr("C32Mon")
        Me.C32DoH = wr("C32DoH")
        Me.C32Clb1 = wr("C32Clb1")
        Me.C32Clb2 = wr("C32Clb2")
        Me.C32Tip = wr("C32Tip")
        Me.C32Cpb = wr("C32Cpb")
        Me.C32Memo = wr("C32Memo")
        Me.C32FehR = wr("C32FehR")
        Me.C32IdeCpb = wr("C32IdeCpb")
        Me.C32IdeMov = wr("C32IdeMov")
        ' Only rows read by LeeReg carry these computed columns. For rows read with "a.*" the
        ' missing column raises an error, and all six fields get blank or zero, including any read
        ' before the failure.
        Try
            Me.C32Deb = wr("C32Deb")
            Me.C32Hab = wr("C32Hab")
            Me.C32Sal = wr("C32Sal")
            Me.C32EyP = wr("C32EyP")
            Me.C32OrgN = wr("C32OrgN")
            Me.C32Clb2N = wr("C32Clb2N")
        Catch ex As Exception
            Me.C32Deb = 0
            Me.C32Hab = 0
            Me.C32Sal = 0
            Me.C32EyP = " "
            Me.C32OrgN = " "
            Me.C32Clb2N = " "
        End Try

    End Sub

    Public Sub GrabaReg()
        ' For C32Org 2 the ids are derived: C32Ejr 2000, C32Pdo 3 and C32Ord 45 give C32IdeCpb
        ' 200003045, and C32IdeMov takes C32Nro. Other origins keep the ids the caller set.
        If Me.C32Org = 2 Then
            Me.C32IdeCpb = (Me.C32Ejr * 100000) + (Me.C32Pdo * 1000) + Me.C32Ord
            Me.C32IdeMov = Me.C32Nro
        End If

        Me.strTabla = Me.tCon32b
        Me.strCampos = "(C32CIA, C32Bco, C32CTA, C32Org, C32Ord, C32Nro, C32EJR, C32PDO, " &
                        "C32Mon, C32DoH, C32Clb1, C32Clb2, C32Tip, C32Cpb, C32Memo, C32FehR, C32IdeCpb, C32IdeMov)"
        Me.strValores = "(" & Me.C32Cia & "; " & Me.C32Bco & "; " & Me.C32Cta & "; " & Me.C32Org & "; " &
                        Me.C32Ord & "; " & Me.C32Nro & "; " & Me.C32Ejr & "; " & Me.C32Pdo & "; " &
                        Me.C32Mon & "; '" & Replace(Me.C32DoH, "'", "''") & "'; " & Me.C32Clb1 & "; " & Me.C32Clb2 & "; " &
                        Me.C32Tip & "; " & Me.C32Cpb & "; '" & Replace(Me.C32Memo, "'", "''") & "'; '" & Replace(Me.C32FehR, "'", "''") & "'; " &
                        Me.C32IdeCpb & "; " & Me.C32IdeMov & ")"
        ' Values are joined with ";" so that commas from decimal-comma number formatting can first
        ' become periods (1234,5 becomes 1234.5); only then do the ";" separators turn into SQL
        ' commas. Text inside quotes is kept as it is.
        Me.strValores = Separadores(Me.strValores)
        ' IOerror keeps the value WritDatos returns.
        Me.IOerror = Conex.WritDatos(Me.strTabla, Me.strCampos, Me.strValores)
    End Sub

    ''' <summary>
    ''' Inserts one C32Org 1 row for each row of pww13.Dt13, which must already be read, under
    ''' pww31's account. Both marks start at 0 and C32Ord runs 2, 4, 6 in Dt13 order. Existing rows
    ''' are not removed first.
    ''' </summary>
    Public Sub Grabar_EdoCta_Con(ByRef pww31 As clCon31, ByRef pww13 As clCon13)
        Dim wwOrd As Integer = 0
        Me.C32Cia = pww31.C31Cia
        Me.C32Bco = pww31.C31Bco
        Me.C32Cta = pww31.C31Cta
        Me.C32Org = 1
        Me.C32Clb1 = 0
        Me.C32Clb2 = 0
        For Each rws13 As DataRow In pww13.Dt13.Rows
            wwOrd += 2
            Me.C32Ord = wwOrd
            Me.C32Nro = rws13("C13Ref")
            Me.C32Ejr = rws13("C13Ejr")
            Me.C32Pdo = rws13("C13Pdo")
            Me.C32Mon = rws13("C13Mon")
            Me.C32DoH = rws13("C13DoH")
            Me.C32Tip = rws13("C13Tip")
            Me.C32Cpb = rws13("C13Cpb")
            ' A missing C07Nom column, or a DBNull in it, stores "Error Concepto" instead of
            ' stopping the copy.
            Try
                Me.C32Memo = rws13("C07Nom")
                Me.C32Memo = Me.C32Memo.Trim
            Catch ex As Exception
                Me.C32Memo = "Error Concepto"
            End Try
            Me.C32FehR = rws13("C13Feh")
            Me.C32IdeCpb = rws13("C13IdeCpb")
            Me.C32IdeMov = rws13("C13IdeMov")
            Me.GrabaReg()
        Next
    End Sub

    ''' <summary>
    ''' Rewrites every non-key column of the rows matched by account, origin, C32IdeCpb and
    ''' C32IdeMov. Those key columns themselves are not changed.
    ''' </summary>
    Public Sub ModificarTodo()
        Me.strFiltro = "C32CIA=" & Me.C32Cia & " AND C32Bco=" & Me.C32Bco &
                    " AND C32Cta=" & Me.C32Cta & " AND C32ORG=" & Me.C32Org &
                    " AND C32IdeCpb=" & Me.C32IdeCpb & " AND C32IdeMov=" & Me.C32IdeMov
        Me.strValores = ""
        ' The pairs are joined with ";" because ModificarReg passes strValores through
        ' Separadores, just as GrabaReg does.
        Me.strValores &= "C32Ord = " & Me.C32Ord & "; "
        Me.strValores &= "C32Nro = " & Me.C32Nro & "; "
        Me.strValores &= "C32EJR = " & Me.C32Ejr & "; "
        Me.strValores &= "C32PDO = " & Me.C32Pdo & "; "
        Me.strValores &= "C32Mon = " & Me.C32Mon & "; "
        Me.strValores &= "C32DoH = '" & Replace(Me.C32DoH, "'", "''") & "'; "
        Me.strValores &= "C32Clb1 = " & Me.C32Clb1 & "; "
        Me.strValores &= "C32Clb2 = " & Me.C32Clb2 & "; "
        Me.strValores &= "C32Tip = " & Me.C32Tip & "; "
        Me.strValores &= "C32Cpb = " & Me.C32Cpb & "; "
        Me.strValores &= "C32Memo = '" & Replace(Me.C32Memo, "'", "''") & "'; "
        Me.strValores &= "C32FehR = '" & Replace(Me.C32FehR, "'", "''") & "'"
        Me.ModificarReg()
    End Sub

    ''' <summary>
    ''' Changes C32Nro on the rows matched by account, origin, order and both ids. For C32Org 1,
    ''' NewRef is also written to the clCon13 record with the same IdeMov, so both tables keep the
    ''' same reference.
    ''' </summary>
    Public Sub ModificarReferencia(ByRef NewRef As Integer)
        Me.strFiltro = "C32CIA=" & Me.C32Cia & " AND C32Bco=" & Me.C32Bco &
                    " AND C32Cta=" & Me.C32Cta & " AND C32ORG=" & Me.C32Org &
                    " and C32Ord = " & Me.C32Ord &
                    " AND C32IdeCpb=" & Me.C32IdeCpb & " AND C32IdeMov=" & Me.C32IdeMov
        Me.strValores = "C32Nro = " & NewRef
        Me.ModificarReg()
        If Me.C32Org = 1 Then
            wC13d = New clCon13
            wC13d.C13IdeMov = Me.C32IdeMov
            wC13d.C13Ref = NewRef
            wC13d.ModificarReferencia()
        End If
    End Sub

    ''' <summary>
    ''' Runs two updates on C32Org 2 rows, in this order. Rows with both marks above zero get
    ''' C32Clb1 0. Then rows with neither mark get C32Clb1 1 and C32Ord 0. Rows changed by the first
    ''' update still have C32Clb2 above zero, so the second update skips them. Rows left with
    ''' C32Clb1 0 are the ones EliminaMovBco's filter matches.
    ''' </summary>
    Public Sub ModificarPorFinConciliacion()
        Me.strFiltro = "C32CIA=" & Me.C32Cia & " AND C32Bco=" & Me.C32Bco &
                    " AND C32Cta=" & Me.C32Cta & " AND C32ORG=2 AND C32Clb1>0 AND C32Clb2>0 "
        Me.strValores = "C32Clb1 = 0"
        Me.ModificarReg()
        Me.strFiltro = "C32CIA=" & Me.C32Cia & " AND C32Bco=" & Me.C32Bco &
                    " AND C32Cta=" & Me.C32Cta & " AND C32ORG=2 AND C32Clb1=0 AND C32Clb2=0 "
        Me.strValores = "C32Clb1 = 1; C32Ord=0"
        Me.ModificarReg()
    End Sub

    ''' <summary>
    ''' Runs an UPDATE with the strValores and strFiltro the caller set. Returns True when UpdaDatos
    ''' reports no error.
    ''' </summary>
    Public Function ModificarReg() As Boolean
        Dim wErrorIO As Boolean
        Me.strTabla = Me.tCon32b
        Me.strValores = Separadores(Me.strValores)
        wErrorIO = Conex.UpdaDatos(Me.strTabla, Me.strValores, Me.strFiltro)
        Return Not wErrorIO
    End Function

    ''' <summary>
    ''' Merges C32Org 2 rows of side pDoH whose memo starts with pMemo into one row; fewer than two
    ''' matches changes nothing. For example, rows of 10, 15 and 5 become one row of 30, with the
    ''' first row's fields and memo "Agrupado: " plus pMemo.
    ''' </summary>
    Public Sub Agrupar_Banco_Por_Concepto(ByRef pMemo As String, ByRef pDoH As String)
        Me.strTabla = Me.tCon32b & "a "
        Me.strCampos = "a.* "
        Me.strFiltro = "C32CIA = " & Me.C32Cia & " AND C32Bco = " & Me.C32Bco &
                        " AND C32Cta = " & Me.C32Cta & " AND C32ORG = 2 AND C32DoH = '" & Replace(pDoH, "'", "''") &
                        "' AND C32Memo Like '" & Replace(pMemo, "'", "''") & "%' "
        Me.strOrden = "Order By C32Ord"
        Me.Dt32 = Conex.LeerDatos(Me.strTabla, Me.strCampos, Me.strFiltro, Me.strOrden)
        If Me.Dt32.Rows.Count < 2 Then
            Exit Sub
        End If
        Me.CargarRegistro(Me.Dt32.Rows(0))
        ' Adds the raw C32Mon values without signs, since every matched row has the same C32DoH.
        Me.C32Mon = CDec(Me.Dt32.Compute("sum(C32Mon)", ""))
        Me.C32Memo = "Agrupado: " & pMemo.Trim
        ' "Agrupado: " takes 10 of the 40 characters, so a trimmed pMemo longer than 30 characters
        ' is cut.
        If Me.C32Memo.Length > 40 Then
            Me.C32Memo = Me.C32Memo.Substring(0, 40)
        End If
        ' strFiltro still holds the read filter, so every summed row is deleted before the
        ' combined row is inserted. As a C32Org 2 row, its C32IdeCpb is recomputed from the first
        ' row's C32Ejr, C32Pdo and C32Ord.
        Me.EliminaReg()
        Me.GrabaReg()
    End Sub

    ''' <summary>
    ''' Clears C32Clb2 across the whole account, then nets each C32Nro over both origins, with D
    ''' amounts positive and others negative. Every C32Nro whose total is zero gets C32Clb2 1: a D
    ''' 100 and an H 100 under C32Nro 55 sum to 0, so both rows are marked.
    ''' </summary>
    Public Sub Hacer_Conciliacion_Bco(ByRef pww31 As clCon31)
        Me.C32Cia = pww31.C31Cia
        Me.C32Bco = pww31.C31Bco
        Me.C32Cta = pww31.C31Cta
        Me.Modificar_Marca_De_Conciliado(0, 0)
        Me.strFiltro = "C32CIA=" & Me.C32Cia & " AND C32Bco=" & Me.C32Bco &
                    " AND C32Cta=" & Me.C32Cta
        Me.strLibre = "Select C32Cia, C32Bco, C32Cta, C32Nro, " &
                        "sum(case when C32DoH = 'D' then C32Mon else (C32Mon * -1) end) as C32Mon " &
                        "from " & Me.tCon32b & "where " & Me.strFiltro & " " &
                        "group by C32Cia, C32Bco, C32Cta, C32Nro Order by C32Cia, C32Bco, C32Cta, C32Nro "
        Me.Dt32 = Conex.LeerLibre(Me.strLibre)
        ' No rows means there is nothing to mark.
        If Me.Dt32.Rows.Count < 1 Then
            Exit Sub
        End If
        For Each rwConUno As DataRow In Me.Dt32.Rows
            Me.C32Nro = rwConUno("C32Nro")
            Me.C32Mon = rwConUno("C32Mon")
            If Me.C32Mon = 0 Then
                Me.Modificar_Marca_De_Conciliado(1, Me.C32Nro)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Sets C32Clb2 to p32Clb2 on the account's rows that do not already hold it. A p32Nro of 0 or
    ''' less drops the C32Nro condition, so every such row in the account is changed.
    ''' </summary>
    Public Sub Modificar_Marca_De_Conciliado(ByVal p32Clb2 As Integer, ByVal p32Nro As Integer)
        Me.strFiltro = "C32CIA=" & Me.C32Cia & " AND C32Bco=" & Me.C32Bco &
                    " AND C32Cta=" & Me.C32Cta & " AND C32Clb2 <> " & p32Clb2
        If p32Nro > 0 Then
            Me.strFiltro += " and C32Nro = " & p32Nro
        End If
        Me.strValores = "C32Clb2 = " & p32Clb2
        Me.ModificarReg()
    End Sub

    ''' <summary>
    ''' Deletes the rows matched by account, order, origin, C32IdeCpb and C32IdeMov.
    ''' </summary>
    Public Sub EliminaUno()
        Me.strFiltro = "C32CIA=" & Me.C32Cia & " AND C32Bco=" & Me.C32Bco & " AND C32Cta=" & Me.C32Cta &
                        " and C32Ord = " & Me.C32Ord &
                        " AND C32ORG=" & Me.C32Org &
                        " AND C32IdeCpb=" & Me.C32IdeCpb &
                        " AND C32IdeMov=" & Me.C32IdeMov
        Me.EliminaReg()
    End Sub

    ''' <summary>
    ''' Deletes every C32Org 1 row of the account, whatever its marks.
    ''' </summary>
    Public Sub EliminaMovCon()
        Me.strFiltro = "C32CIA = " & Me.C32Cia & " AND C32Bco = " & Me.C32Bco &
                        " AND C32Cta = " & Me.C32Cta & " And C32Org = 1 "
        Me.EliminaReg()
    End Sub

    ''' <summary>
    ''' Deletes the account's C32Org 2 rows that have C32Clb1 0.
    ''' </summary>
    Public Sub EliminaMovBco()
        Me.strFiltro = "C32CIA = " & Me.C32Cia & " AND C32Bco = " & Me.C32Bco &
                        " AND C32Cta = " & Me.C32Cta &
                        " And C32Clb1 = 0 AND C32ORG = 2 "
        Me.EliminaReg()
    End Sub

    ''' <summary>
    ''' Deletes using whatever strFiltro the caller left. IOerror keeps the value DeltDatos returns.
    ''' </summary>
    Public Sub EliminaReg()
        Me.strTabla = Me.tCon32b
        Me.IOerror = Conex.DeltDatos(Me.strTabla, Me.strFiltro)
    End Sub

    ''' <summary>
    ''' Searches Dt32 in memory, so a read must have filled it first; the key used here includes
    ''' C32Nro and C32DoH but not C32IdeCpb. No match keeps the not-found text, several matches set
    ''' a count message, and only a single match loads that row and clears HayError.
    ''' </summary>
    Public Sub UbicarEnDt()
        Me.Existe = False
        Me.HayError = True
        Me.TxtError = "Not existe en Tablas el Registro Solicitado"
        wFilt = "C32Cia = " & Me.C32Cia & " And C32Bco = " & Me.C32Bco &
            " And C32Cta = " & Me.C32Cta & " And C32Org = " & Me.C32Org &
            " And C32Ord = " & Me.C32Ord & " And C32Nro = " & Me.C32Nro &
            " And C32IdeMov = " & Me.C32IdeMov &
            " And C32DoH = '" & Replace(Me.C32DoH, "'", "''") & "'"
        Me.wr = Me.Dt32.Select(wFilt)
        If Me.wr.Count < 1 Then
            Exit Sub
        Else
            If Me.wr.Count > 1 Then
                Me.TxtError = "Existe: " & Me.wr.Count & " registros con los mismos datos"
            Else
                Me.Existe = True
                Me.CargarRegistro(Me.wr(0))
                Me.HayError = False
                Me.TxtError = ""
            End If
        End If
    End Sub

End Class
