''' <summary>
''' Reads and writes detail lines of accounting vouchers in the Con13Det table, and moves them to
''' and from the Con15 staging table through clCon15. The public C13 fields hold one current line.
''' The str fields hold SQL fragments that each method fills and passes to SaguComun.Conex, and Dt13
''' receives every query result. LeeReg picks its filter from whichever key fields are set and loads
''' the first row into the fields. GrabaReg checks both IDs and rebuilds the AuxL and CdcL keys
''' before inserting. Grouped queries feed the balance tables Con11Sal and Con11Tot, one row per key
''' and debit/credit side, summing C13Mon and C13MonD.
''' </summary>
Public Class clCon13
    ''' <summary>
    ''' These SQL fragments persist between calls. LeeReg only builds the ones that are empty, so a
    ''' fragment left by an earlier method is reused unless the caller clears it.
    ''' </summary>
    Public strTabla As String = ""
    Public strCampos As String = ""
    Public strValores As String = ""
    Public strFiltro As String = ""
    Public strOrden As String = ""
    Public strLibre As String = ""
    ''' <summary>
    ''' Each table name ends in a space, so an alias such as "a" or a keyword such as "on" or
    ''' "Where" can be appended directly.
    ''' </summary>
    Dim tCon03 As String = "Con03 "
    Dim tCon05CdC As String = "Con05CdC "
    Dim tCon06i As String = "Con06i "
    Dim tCon07Cpt As String = "Con07Cpt "
    Dim tCon11Sal As String = "Con11Sal "
    Dim tCon11Tot As String = "Con11Tot "
    Dim tCon13Det As String = "Con13Det "

    ''' <summary>
    ''' Holds the result of the most recent query. Dt13 stays Nothing until a read method runs, and
    ''' AgregaRegistroAlDt needs it already filled.
    ''' </summary>
    Public Dt13 As DataTable = Nothing
    Public Dt15 As DataTable
    Public Dr As DataRow

    ''' <summary>
    ''' Each read method sets Existe to False first, then to True only when Dt13 has at least one
    ''' row.
    ''' </summary>
    Public Existe As Boolean = False
    Public IOerror As Boolean
    Public EsReverso As Boolean = False
    Public HayError As Boolean = False
    Public NoCargarReg As Boolean = False
    Public TxtError As String = ""

    Public Sub New()

        ' With engine 3, every table name is qualified with the database prefix P01LConD, giving
        ' for example "prefix.Con13Det ".
        If SaguComun.Conex.parCualMotor = 3 Then
            tCon03 = SaguComun.SegSagu.Wp01a.P01LConD & "." & tCon03
            tCon05CdC = SaguComun.SegSagu.Wp01a.P01LConD & "." & tCon05CdC
            tCon06i = SaguComun.SegSagu.Wp01a.P01LConD & "." & tCon06i
            tCon07Cpt = SaguComun.SegSagu.Wp01a.P01LConD & "." & tCon07Cpt
            tCon11Sal = SaguComun.SegSagu.Wp01a.P01LConD & "." & tCon11Sal
            tCon11Tot = SaguComun.SegSagu.Wp01a.P01LConD & "." & tCon11Tot
            tCon13Det = SaguComun.SegSagu.Wp01a.P01LConD & "." & tCon13Det
        End If
        Existe = False
    End Sub
    Dim ww11s As clCon11s = Nothing

    ''' <summary>
    ''' These two fields are the period range for LeeReg's composite filter. Both bounds are
    ''' compared as quoted text, and w13PdoH is read only when w13PdoD is set.
    ''' </summary>
    Public w13PdoD As String = Nothing
    Public w13PdoH As String = Nothing
    Public w13IdeMov As Integer = 0

    Public C13IdeCpb As Integer = 0
    Public C13IdeMov As Integer = 0
    Public C13Cia As Integer = 0
    Public C13Ct1 As Integer = 0
    Public C13Ct2 As Integer = 0
    Public C13Ct3 As Integer = 0
    Public C13Ct4 As Integer = 0
    Public C13Ct5 As Integer = 0
    Public C13Ct6 As Integer = 0
    Public C13Ct7 As Integer = 0
    Public C13CtaL As String = " "
    Public C13Ide As Integer = 0
    Public C13Aux As Integer = 0
    Public C13AuxL As String = " "
    Public C13CdC As String = " "
    Public C13Nv1 As Integer = 0
    Public C13Nv2 As Integer = 0
    Public C13Nv3 As Integer = 0
    Public C13Nv4 As Integer = 0
    Public C13CdcL As String = " "
    Public C13Ejr As Integer = 0
    Public C13Pdo As Integer = 0
    Public C13Tip As Integer = 0
    Public C13Nro As Integer = 0
    Public C13CPB As Integer = 0
    Public C13Feh As String = " "
    Public C13DoH As String = " "
    Public C13Mon As Decimal = 0
    Public C13MonD As Decimal = 0
    Public C13Cod As Integer = 0
    Public C13Ref As Integer = 0
    Public C13FehR As String = " "
    Public C13Orden As Integer = 0
    Public C13Clb As Integer = 0
    ''' <summary>
    ''' GrabaReg writes C13Sys as text. It starts as "CON" and is overwritten by CargarRegistro and
    ''' Pasa15a13Row.
    ''' </summary>
    Public C13Sys As String = "CON"
    ''' <summary>
    ''' Only CargarRegistro_Para_Con11 fills C13Cantidad, from the count column of the grouped
    ''' balance query.
    ''' </summary>
    Public C13Cantidad As Integer = 0


    ''' <summary>
    ''' A value of 0 means the grouped query found no matching Con11Sal row for the key, either
    ''' because the joined column was null or because it was absent.
    ''' </summary>
    Public C11Cia As Integer = 0

    ''' <summary>
    ''' The C03 to C07 fields are names looked up through left joins. CargarRegistro resets them to
    ''' " " when a join found nothing.
    ''' </summary>
    Public C03CtaL As String = " "
    Public C03CtaE As String = " "
    Public C03Nom As String = " "
    Public C05Nom As String = " "
    Public C06Nom As String = " "
    Public C07Nom As String = " "

    Public Sub LeeReg()
        Existe = False
        If strTabla = "" Then
            ' Joins the line (alias a) to the account, cost-center, auxiliary and concept tables.
            ' Account names are matched on C01Cta held in SaguComun.ConDTMem.wCon01c, not on
            ' C13Cia, while cost-center names do use C13Cia.
            strTabla = tCon13Det & "a" &
                " Left Join " & tCon03 &
                "on C03Cia=" & SaguComun.ConDTMem.wCon01c.C01Cta &
                " And C03Ct1 = C13Ct1" &
                " And C03Ct2 = C13Ct2" &
                " And C03Ct3 = C13Ct3" &
                " And C03Ct4 = C13Ct4" &
                " And C03Ct5 = C13Ct5" &
                " And C03Ct6 = C13Ct6" &
                " And C03Ct7 = C13Ct7" &
                " Left Join " & tCon05CdC &
                "on C05Cia = C13Cia " &
                " And C05CdC = C13CdC" &
                " And C05Nv1 = C13Nv1" &
                " And C05Nv2 = C13Nv2" &
                " And C05Nv3 = C13Nv3" &
                " And C05Nv4 = C13Nv4" &
                " Left Join " & tCon06i &
                "on C06Ide = C13Ide" &
                " And C06Aux = C13Aux" &
                " Left Join " & tCon07Cpt &
                "on C13Cod=C07Cod "

        End If
        If strCampos = "" Then
            ' Adds C13Debe and C13Habe as blank single-space columns to every row, next to the
            ' trimmed lookup names.
            strCampos = "a.*, ' ' as C13Debe, ' ' as C13Habe," &
                        " C03CtaL, C03CtaE," &
                        " rtrim(C03Nom) as C03Nom," &
                        " rtrim(C05Nom) as C05Nom," &
                        " rtrim(C06Nom) as C06Nom," &
                        " rtrim(C07Nom) as C07Nom"
        End If
        If strFiltro = "" Then
            ' The filter follows a priority: a movement ID selects one line, otherwise a voucher
            ' ID selects all its lines, otherwise a composite filter is built from every key field
            ' greater than zero.
            If C13IdeMov > 0 Then
                strFiltro = "C13IdeMov = " & C13IdeMov
            Else
                If C13IdeCpb > 0 Then
                    strFiltro = "C13IdeCpb = " & C13IdeCpb
                Else
                    strFiltro = "C13Cia = " & C13Cia
                    ' Example: with C13Cia = 1, C13Ct1 = 5, C13Ct2 = 3 and the other segments 0,
                    ' this produces "C13Cia = 1 And C13Ct1 = 5 And C13Ct2 = 3".
                    If C13Ct1 > 0 Then strFiltro &= " And C13Ct1 = " & C13Ct1
                    If C13Ct2 > 0 Then strFiltro &= " And C13Ct2 = " & C13Ct2
                    If C13Ct3 > 0 Then strFiltro &= " And C13Ct3 = " & C13Ct3
                    If C13Ct4 > 0 Then strFiltro &= " And C13Ct4 = " & C13Ct4
                    If C13Ct5 > 0 Then strFiltro &= " And C13Ct5 = " & C13Ct5
                    If C13Ct6 > 0 Then strFiltro &= " And C13Ct6 = " & C13Ct6
                    If C13Ct7 > 0 Then strFiltro &= " And C13Ct7 = " & C13Ct7
                    ' C13Aux filters only under a given C13Ide, and the Nv levels filter only
                    ' under a non-blank cost center.
                    If C13Ide > 0 Then
                        strFiltro &= " And C13Ide = " & C13Ide
                        If C13Aux > 0 Then strFiltro &= " And C13Aux = " & C13Aux
                    End If
                    ' Normalises the field itself, so after the call C13CdC stays trimmed and
                    ' upper-case (" ab " becomes "AB").
                    C13CdC = C13CdC.Trim.ToUpper
                    If C13CdC.Length > 0 Then
                        strFiltro &= " And C13CdC = '" & TxtSql(C13CdC) & "'"
                        If C13Nv1 > 0 Then strFiltro &= " And C13Nv1 = " & C13Nv1
                        If C13Nv2 > 0 Then strFiltro &= " And C13Nv2 = " & C13Nv2
                        If C13Nv3 > 0 Then strFiltro &= " And C13Nv3 = " & C13Nv3
                        If C13Nv4 > 0 Then strFiltro &= " And C13Nv4 = " & C13Nv4
                    End If
                    If C13Ejr > 0 Then strFiltro &= " And C13Ejr = " & C13Ejr
                    ' When w13PdoH is Nothing, TxtSql returns "", so the upper bound becomes an
                    ' empty string literal.
                    If w13PdoD IsNot Nothing Then strFiltro &= " And C13Pdo >= '" & TxtSql(w13PdoD) & "' And C13Pdo <= '" & TxtSql(w13PdoH) & "'"
                    C13DoH = C13DoH.Trim
                    If C13DoH.Length > 0 Then strFiltro &= " And C13DoH = '" & TxtSql(C13DoH) & "'"
                End If
            End If
        End If
        If strOrden = "" Then strOrden = "Order by C13DoH, C13CtaL, C13AuxL, C13CdcL"
        ' If rows exist, the first one is loaded into the fields unless NoCargarReg is set. With
        ' NoCargarReg set, the caller reads Dt13 directly.
        Dt13 = SaguComun.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt13.Rows.Count > 0 Then
            Existe = True
            If NoCargarReg = False Then CargarRegistro(Dt13.Rows(0))
        End If

    End Sub
    ''' <summary>
    ''' pIdeCpb has no declared type and is concatenated as is. The rows carry only Con13Det columns
    ''' and are not loaded into the fields.
    ''' </summary>
    Public Sub Ubica_Con13_Comprobante(pIdeCpb)
        Existe = False
        strLibre = "select * from " & tCon13Det &
                   "Where C13idecpb = " & pIdeCpb &
                   " Order by C13DoH, C13CtaL, C13AuxL, C13CdCL "
        Dt13 = SaguComun.Conex.LeerLibre(strLibre)
        If Dt13.Rows.Count > 0 Then
            Existe = True
        End If
    End Sub
    Public Sub CargarRegistro(ByRef wr As DataRow)

        ' Each C13 column is assigned without a null check, so a DBNull in any of them raises an
        ' error here, before the Try block.
        C13IdeCpb = wr("C13IdeCpb")
        C13IdeMov = wr("C13IdeMov")
        C13Cia = wr("C13CIA")
        C13Ct1 = wr("C13Ct1")
        C13Ct2 = wr("C13Ct2")
        C13Ct3 = wr("C13Ct3")
        C13Ct4 = wr("C13Ct4")
        C13Ct5 = wr("C13Ct5")
        C13Ct6 = wr("C13Ct6")
        C13Ct7 = wr("C13Ct7")
        C13CtaL = wr("C13CtaL")
        C13Ide = wr("C13Ide")
        C13Aux = wr("C13Aux")
        C13AuxL = wr("C13AuxL")
        C13CdC = wr("C13CdC")
        C13Nv1 = wr("C13Nv1")
        C13Nv2 = wr("C13Nv2")
        C13Nv3 = wr("C13Nv3")
        C13Nv4 = wr("C13Nv4")
        C13CdcL = wr("C13CdcL")
        C13Ejr = wr("C13EJR")
        C13Pdo = wr("C13PDO")
        C13Tip = wr("C13TIP")
        C13Nro = wr("C13NRO")
        C13CPB = wr("C13CPB")
        C13Feh = wr("C13FEH")
        C13DoH = wr("C13DoH")
        C13Mon = wr("C13MON")
        C13MonD = wr("C13MOND")
        C13Cod = wr("C13COD")
        C13Ref = wr("C13Ref")
        C13FehR = wr("C13FEHR")
        C13Orden = wr("C13Orden")
        C13Clb = wr("C13Clb")
        C13Sys = wr("C13SYS")
        ' The lookup names are cleared first so that names from a previously loaded line do not
        ' carry over to one whose joins found nothing.
        C03CtaL = " "
        C03CtaE = " "
        C03Nom = " "
        C05Nom = " "
        C06Nom = " "
        C07Nom = " "
        ' Rows from Ubica_Con13_Comprobante lack these joined columns, so the first access throws.
        ' The names then stay " " and TxtError is set.
        Try
            If IsDBNull(wr("C03CtaL")) = False Then C03CtaL = wr("C03CtaL")
            If IsDBNull(wr("C03CtaE")) = False Then C03CtaE = wr("C03CtaE")
            If IsDBNull(wr("C03Nom")) = False Then C03Nom = wr("C03Nom")
            If IsDBNull(wr("C05Nom")) = False Then C05Nom = wr("C05Nom")
            If IsDBNull(wr("C06Nom")) = False Then C06Nom = wr("C06Nom")
            If IsDBNull(wr("C07Nom")) = False Then C07Nom = wr("C07Nom")

        Catch ex As Exception
            TxtError = "Va con errores"
        End Try

    End Sub
    ''' <summary>
    ''' Loads only the key, amount and count fields produced by Ubica_Con13Det_Para_Con11Sal.
    ''' </summary>
    Public Sub CargarRegistro_Para_Con11(ByRef wr As DataRow)

        C13Cia = wr("C13CIA")
        C13Ct1 = wr("C13Ct1")
        C13Ct2 = wr("C13Ct2")
        C13Ct3 = wr("C13Ct3")
        C13Ct4 = wr("C13Ct4")
        C13Ct5 = wr("C13Ct5")
        C13Ct6 = wr("C13Ct6")
        C13Ct7 = wr("C13Ct7")
        C13Ide = wr("C13Ide")
        C13Aux = wr("C13Aux")
        C13CdC = wr("C13CdC")
        C13Nv1 = wr("C13Nv1")
        C13Nv2 = wr("C13Nv2")
        C13Nv3 = wr("C13Nv3")
        C13Nv4 = wr("C13Nv4")
        C13Ejr = wr("C13EJR")
        C13Pdo = wr("C13PDO")
        C13DoH = wr("C13DoH")
        C13Mon = wr("C13MON")
        C13MonD = wr("C13MOND")
        C13Cantidad = wr("C13Cantidad")
        Try
            ' C11Cia is null in a grouped row when the left join found no balance row. Assigning
            ' null to an Integer throws, and the Catch turns that into 0.
            C11Cia = wr("C11CIA")
        Catch ex As Exception
            C11Cia = 0
        End Try

    End Sub
    Public Sub GrabaReg()
        ' A line without a voucher ID is accepted only with period 0, the opening balance case
        ' named in the message. Validation failures set HayError, and IOerror is preset so that a
        ' refused line is not taken for a written one.
        IOerror = True
        If C13IdeCpb = 0 And C13Pdo > 0 Then
            TxtError = "Le falta el Nro. de I.D. del Comprobante y NO es un Saldo Inicio de Ejercicio. ERROR"
            HayError = True
            Exit Sub
        End If
        If C13IdeMov = 0 Then
            TxtError = "Le falta el Nro. de I.D. UNICO al CON13MOV. ERROR"
            HayError = True
            Exit Sub
        End If
        ' AuxL and CdcL are rebuilt from their parts on every write, so values loaded from a row
        ' or set by a caller are replaced. C13CtaL is written as it stands.
        ArmaAuxL()
        ArmaCdcL()

        strTabla = tCon13Det
        ' The column list and the values below must stay in the same order. Text columns are
        ' quoted and escaped by TxtSql, and numeric ones are concatenated bare.
        strCampos = "(C13IdeCpb, C13IdeMov, C13Cia, C13Ct1, C13Ct2, C13Ct3, C13Ct4, C13Ct5, C13Ct6, C13Ct7, C13CtaL, " &
                    "C13Ide, C13Aux, C13AuxL, C13CdC, C13Nv1, C13Nv2, C13Nv3, C13Nv4, C13CdcL, " &
                    "C13Ejr, C13Pdo, C13Tip, C13Nro, C13CPB, C13Feh, C13DoH, C13Mon, C13MonD, C13Cod, " &
                    "C13Ref, C13FehR, C13Orden, C13Clb, C13Sys)"
        strValores = "(" & C13IdeCpb & "; " & C13IdeMov & "; " & C13Cia & "; " & C13Ct1 & "; " & C13Ct2 & "; " & C13Ct3 & "; " &
                     C13Ct4 & "; " & C13Ct5 & "; " & C13Ct6 & "; " & C13Ct7 & "; '" & TxtSql(C13CtaL) & "'; " & C13Ide & "; " & C13Aux & "; '" & TxtSql(C13AuxL) & "'; '" & TxtSql(C13CdC) & "'; " & C13Nv1 &
                     "; " & C13Nv2 & "; " & C13Nv3 & "; " & C13Nv4 & "; '" & TxtSql(C13CdcL) & "'; " & C13Ejr & "; " & C13Pdo & "; " & C13Tip & "; " & C13Nro & "; " & C13CPB &
                    "; '" & TxtSql(C13Feh) & "'; '" & TxtSql(C13DoH) & "'; " & C13Mon & "; " & C13MonD & "; " & C13Cod &
                    "; " & C13Ref & "; '" & TxtSql(C13FehR) & "'; " & C13Orden & "; " & C13Clb & "; '" & TxtSql(C13Sys) & "')"
        ' Values are first joined with semicolons. A decimal comma that the culture may give
        ' C13Mon and C13MonD then becomes a dot (1234,5 to 1234.5), and the semicolons become the
        ' real separators. Commas and semicolons inside a text value are left out of the
        ' swap and kept as typed.
        strValores = Separadores(strValores)
        ' The result of WritDatos is stored unchanged. Pasa15a13 reads IOerror = True as a failed
        ' write.
        IOerror = SaguComun.Conex.WritDatos(strTabla, strCampos, strValores)

    End Sub
    Public Sub EliminaReg()
        strTabla = tCon13Det
        ' Example: with C13IdeCpb = 40 and C13IdeMov = 0, every line of voucher 40 is deleted.
        ' With C13IdeMov = 7, only that line is deleted.
        strFiltro = "C13IdeCpb=" & C13IdeCpb
        If C13IdeMov > 0 Then strFiltro = "C13IdeMov=" & C13IdeMov
        IOerror = SaguComun.Conex.DeltDatos(strTabla, strFiltro)

    End Sub
    ''' <summary>
    ''' Appends the current fields to Dt13 as a new row. Dt13 must already hold a table with these
    ''' columns.
    ''' </summary>
    Public Sub AgregaRegistroAlDt()
        Dim wr As DataRow
        wr = Dt13.NewRow

        wr("C13IdeCpb") = C13IdeCpb
        wr("C13IdeMov") = C13IdeMov
        wr("C13Cia") = C13Cia
        wr("C13Ct1") = C13Ct1
        wr("C13Ct2") = C13Ct2
        wr("C13Ct3") = C13Ct3
        wr("C13Ct4") = C13Ct4
        wr("C13Ct5") = C13Ct5
        wr("C13Ct6") = C13Ct6
        wr("C13Ct7") = C13Ct7
        wr("C13CtaL") = C13CtaL
        wr("C13Ide") = C13Ide
        wr("C13Aux") = C13Aux
        wr("C13AuxL") = C13AuxL
        wr("C13CdC") = C13CdC
        wr("C13Nv1") = C13Nv1
        wr("C13Nv2") = C13Nv2
        wr("C13Nv3") = C13Nv3
        wr("C13Nv4") = C13Nv4
        wr("C13CdcL") = C13CdcL
        wr("C13Ejr") = C13Ejr
        wr("C13Pdo") = C13Pdo
        wr("C13Tip") = C13Tip
        wr("C13Nro") = C13Nro
        wr("C13CPB") = C13CPB
        wr("C13Feh") = C13Feh
        wr("C13DoH") = C13DoH
        wr("C13Mon") = C13Mon
        wr("C13MonD") = C13MonD
        wr("C13Cod") = C13Cod
        wr("C13Ref") = C13Ref
        wr("C13FehR") = C13FehR
        wr("C13Orden") = C13Orden
        wr("C13Clb") = C13Clb
        wr("C13Sys") = C13Sys
        ' C07Nom is the only lookup name copied into the new row.
        wr("C07Nom") = C07Nom
        Dt13.Rows.Add(wr)
        ' AcceptChanges marks the row Unchanged, so Dt13 does not treat it as a pending insert.
        Dt13.AcceptChanges()
    End Sub
    Public Sub ModificarReferencia()


        ' Only lines whose C13Clb is 0 receive the new reference. Lines with any other C13Clb
        ' value are left untouched.
        strFiltro = "C13IdeMov = " & C13IdeMov & " And C13Clb = 0 "
        strValores = "C13Ref = " & C13Ref
        ModificarReg()
    End Sub
    Public Function ModificarReg() As Boolean
        strTabla = tCon13Det
        ' Commas become dots and then semicolons become commas, so "C13Ref = 5; C13Clb = 1"
        ' becomes "C13Ref = 5, C13Clb = 1". A comma inside quoted text is also turned into a dot.
        strValores = Replace(strValores, ",", ".")
        strValores = Replace(strValores, ";", ",")
        ' The result of UpdaDatos is negated, so ModificarReg returns True when that call returns
        ' False.
        ModificarReg = Not SaguComun.Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Function
    Public Sub ArmaAuxL()
        ' With no auxiliary identifier, the key is nine zeros.
        If C13Ide = 0 Then
            C13AuxL = "000000000"
            Exit Sub
        End If
        ' Example: C13Ide = 3 and C13Aux = 45 give "03" and "0000045", so C13AuxL = "030000045".
        ' An Aux longer than seven digits keeps only its last seven.
        Dim wAuxI As String = C13Ide
        If wAuxI.Length < 2 Then wAuxI = "0" & wAuxI
        C13AuxL = "0000000" & C13Aux.ToString
        If C13AuxL.Length > 7 Then C13AuxL = C13AuxL.Substring(C13AuxL.Length - 7, 7)
        C13AuxL = wAuxI & C13AuxL
    End Sub
    Public Sub ArmaCdcL()

        ' The blank test uses the trimmed text, but the key is built from C13CdC as stored.
        Dim wCdc As String = C13CdC.Trim
        If wCdc = "" Then
            ' A blank cost center gives two spaces followed by eight zeros.
            C13CdcL = "  00000000"
        Else
            C13CdcL = C13CdC
            ' A one-character code is padded to two characters. Example: "A" with levels 1, 12, 0,
            ' 0 gives "A 01120000".
            If C13CdcL.Length < 2 Then C13CdcL &= " "
            ArmaCdcDos(C13Nv1)
            ArmaCdcDos(C13Nv2)
            ArmaCdcDos(C13Nv3)
            ArmaCdcDos(C13Nv4)
        End If
    End Sub
    ''' <summary>
    ''' Appends one level as at least two digits, so 5 becomes "05". A value of 100 or more adds
    ''' three or more characters. pNiv is passed ByRef but not changed.
    ''' </summary>
    Private Sub ArmaCdcDos(ByRef pNiv As Integer)
        Dim wNiv As String = pNiv
        If wNiv.Length < 2 Then wNiv = "0" & wNiv
        C13CdcL &= wNiv
    End Sub
    ''' <summary>
    ''' Doubles every single quote so a value cannot end its SQL literal, for example it's becomes
    ''' it''s. Nothing becomes an empty string.
    ''' </summary>
    Private Function TxtSql(ByVal pTxt As String) As String
        If pTxt Is Nothing Then Return ""
        Return pTxt.Replace("'", "''")
    End Function


    Dim ww15 As clCon15
    Public Sub Pasa13a15(pIdeCpb)
        'Archivo temporal de movimientos contables. 
        C13IdeCpb = pIdeCpb
        ' Ubica_Con13_Comprobante replaces Dt13 with all lines of the voucher, ordered by side,
        ' account, auxiliary and cost center.
        Ubica_Con13_Comprobante(C13IdeCpb)
        ww15 = New clCon15
        ww15.C15IdeCpb = C13IdeCpb
        ' Staged lines for this voucher are deleted before the empty check, so a voucher with no
        ' lines still clears its Con15 copy.
        ww15.EliminaReg()
        If Dt13.Rows.Count < 1 Then Exit Sub

        For Each row As DataRow In Dt13.Rows
            ' Reloading the fields here also sets TxtError, because these rows lack the joined
            ' name columns.
            CargarRegistro(row)
            Arma_Con15Det(row)
            ww15.GrabaReg()
        Next
    End Sub
    Public Sub Reversa_Y_Elimina_Con13(ByRef pIdeCpb)

        C13IdeCpb = pIdeCpb
        ww11s = New clCon11s
        ' The ledger reversal runs before the delete, while the voucher's lines are still in
        ' Con13Det.
        ww11s.Actualiza_Mayor(C13IdeCpb, "R")  'Reversar las cifras en el Mayor.
        ' Clearing the movement ID makes EliminaReg delete by voucher, removing every line.
        C13IdeMov = 0
        EliminaReg()

    End Sub

    ''' <summary>
    ''' Copies one Con13Det row into ww15, which must already exist. Pasa13a15 creates it before
    ''' calling here.
    ''' </summary>
    Public Sub Arma_Con15Det(ByRef wr As DataRow)

        ww15.C15IdeCpb = wr("C13IdeCpb")
        ww15.C15IdeMov = wr("C13IdeMov")
        ww15.C15Cia = wr("C13CIA")
        ww15.C15Ct1 = wr("C13Ct1")
        ww15.C15Ct2 = wr("C13Ct2")
        ww15.C15Ct3 = wr("C13Ct3")
        ww15.C15Ct4 = wr("C13Ct4")
        ww15.C15Ct5 = wr("C13Ct5")
        ww15.C15Ct6 = wr("C13Ct6")
        ww15.C15Ct7 = wr("C13Ct7")

        ' The account's line and edit forms are rebuilt from the seven segments through
        ' CreaCta_Lin_Edt rather than copied from the row.
        SaguComun.ConDTMem.wCon03a.CreaCta_Lin_Edt(ww15.C15CtaL, ww15.C15CtaE, ww15.C15Ct1, ww15.C15Ct2, ww15.C15Ct3, ww15.C15Ct4, ww15.C15Ct5, ww15.C15Ct6, ww15.C15Ct7)

        ww15.C15Ide = wr("C13Ide")
        ww15.C15Aux = wr("C13Aux")
        ww15.C15AuxL = wr("C13AuxL")
        ww15.C15CdC = wr("C13CdC")
        ww15.C15Nv1 = wr("C13Nv1")
        ww15.C15Nv2 = wr("C13Nv2")
        ww15.C15Nv3 = wr("C13Nv3")
        ww15.C15Nv4 = wr("C13Nv4")
        ww15.C15CdcL = wr("C13CdcL")
        ww15.C15Ejr = wr("C13EJR")
        ww15.C15Pdo = wr("C13PDO")
        ww15.C15Tip = wr("C13TIP")
        ww15.C15Nro = wr("C13NRO")
        ww15.C15CPB = wr("C13CPB")
        ww15.C15Feh = wr("C13FEH")
        ww15.C15DoH = wr("C13DoH")
        ww15.C15Mon = wr("C13MON")
        ww15.C15MonD = wr("C13MOND")
        ww15.C15Cod = wr("C13COD")
        ww15.C15Ref = wr("C13Ref")
        ww15.C15FehR = wr("C13FEHR")
        ww15.C15Orden = wr("C13Orden")
        ww15.C15Clb = wr("C13Clb")
        ww15.C15Sys = wr("C13SYS")

    End Sub

    Public Sub Pasa15a13(ByRef pww15 As clCon15)
        ww15 = pww15
        For Each wr15 As DataRow In ww15.Dt15.Rows
            ' Rows whose C15ST1 is 1 are skipped. Every other row is copied into the fields and
            ' written to Con13Det.
            If wr15("C15ST1") <> 1 Then
                Pasa15a13Row(wr15)
                GrabaReg()
                ' A failed write leaves that staged line unmarked, so its C15ST1 keeps its
                ' previous value.
                If IOerror = True Then
                Else
                    ww15.C15IdeCpb = C13IdeCpb
                    ww15.C15IdeMov = C13IdeMov
                    ww15.MarcaPasadoA13()
                End If
            End If
        Next
        ' After the loop MarcaPasadoA13 is called once more with C15IdeMov set to zero, using the
        ' C15IdeCpb left by the last successful write.
        ww15.C15IdeMov = 0
        ww15.MarcaPasadoA13()
    End Sub

    ''' <summary>
    ''' Copies every C15 column into the matching C13 field. GrabaReg then rebuilds AuxL and CdcL
    ''' from these parts but keeps CtaL as copied.
    ''' </summary>
    Public Sub Pasa15a13Row(ByRef wr As DataRow)
        C13IdeCpb = wr("C15IdeCpb")
        C13IdeMov = wr("C15IdeMov")
        C13Cia = wr("C15CIA")
        C13Ct1 = wr("C15Ct1")
        C13Ct2 = wr("C15Ct2")
        C13Ct3 = wr("C15Ct3")
        C13Ct4 = wr("C15Ct4")
        C13Ct5 = wr("C15Ct5")
        C13Ct6 = wr("C15Ct6")
        C13Ct7 = wr("C15Ct7")
        C13CtaL = wr("C15CtaL")
        C13Ide = wr("C15Ide")
        C13Aux = wr("C15Aux")
        C13AuxL = wr("C15AuxL")
        C13CdC = wr("C15CdC")
        C13Nv1 = wr("C15Nv1")
        C13Nv2 = wr("C15Nv2")
        C13Nv3 = wr("C15Nv3")
        C13Nv4 = wr("C15Nv4")
        C13CdcL = wr("C15CdcL")
        C13Ejr = wr("C15EJR")
        C13Pdo = wr("C15PDO")
        C13Tip = wr("C15TIP")
        C13Nro = wr("C15NRO")
        C13CPB = wr("C15CPB")
        C13Feh = wr("C15FEH")
        C13DoH = wr("C15DoH")
        C13Mon = wr("C15MON")
        C13MonD = wr("C15MOND")
        C13Cod = wr("C15COD")
        C13Ref = wr("C15Ref")
        C13FehR = wr("C15FEHR")
        C13Orden = wr("C15Orden")
        C13Clb = wr("C15Clb")
        C13Sys = wr("C15SYS")
        If C13Clb = 9 Then C13Clb = 0   ' Solo las que venian en 9 se vuelven a su valor original.
    End Sub

    Public Sub Pasa13a11Row()
        Dim ww11 As clCon11s = New clCon11s
        Dim ww13 As clCon13 = New clCon13
        ww13.C13IdeCpb = C13IdeCpb
        ww13.C13IdeMov = C13IdeMov
        ww13.C13Cia = C13Cia
        ww13.C13Ct1 = C13Ct1
        ww13.C13Ct2 = C13Ct2
        ww13.C13Ct3 = C13Ct3
        ww13.C13Ct4 = C13Ct4
        ww13.C13Ct5 = C13Ct5
        ww13.C13Ct6 = C13Ct6
        ww13.C13Ct7 = C13Ct7
        ww13.C13CtaL = C13CtaL
        ww13.C13Ide = C13Ide
        ww13.C13Aux = C13Aux
        ww13.C13AuxL = C13AuxL
        ww13.C13CdC = C13CdC
        ww13.C13Nv1 = C13Nv1
        ww13.C13Nv2 = C13Nv2
        ww13.C13Nv3 = C13Nv3
        ww13.C13Nv4 = C13Nv4
        ww13.C13CdcL = C13CdcL
        ww13.C13Ejr = C13Ejr
        ww13.C13Pdo = C13Pdo
        ww13.C13Tip = C13Tip
        ww13.C13Nro = C13Nro
        ww13.C13CPB = C13CPB
        ww13.C13Feh = C13Feh
        ww13.C13DoH = C13DoH
        ww13.C13Mon = C13Mon
        ww13.C13MonD = C13MonD
        ww13.C13Cod = C13Cod
        ww13.C13Ref = C13Ref
        ww13.C13FehR = C13FehR
        ww13.C13Orden = C13Orden
        ww13.C13Clb = C13Clb
        ww13.C13Sys = C13Sys
        ww13.EsReverso = False
        If ww13.C13Clb = 9 Then ww13.EsReverso = True

    End Sub
    Public Sub Registros_Conciliacion_Bco(ByRef pw31 As clCon31)
        Existe = False

        ' Fully replaces all four SQL fragments, so a later LeeReg reuses them unless they are
        ' cleared.
        strTabla = tCon13Det & "a Left Join " & tCon07Cpt & "on C13Cod = C07Cod "
        strCampos = "a.*, rtrim(C07Nom) as C07Nom"
        ' Selects the lines of one company, account line and auxiliary whose C13Clb is 0 and whose
        ' C13Feh is not after C02FehH. The dates compare as quoted text.
        strFiltro = "C13Cia = " & pw31.C31Cia & " And C13Ctal = '" & TxtSql(pw31.C31CtaL) & "' " &
                    " And C13Ide = " & pw31.C31Ide & " And C13Aux = " & pw31.C31Aux &
                    " and C13Clb = 0 and C13Feh <= '" & TxtSql(pw31.C02FehH) & "' "
        ' The result is grouped by reference and then by side and amount.
        strOrden = "Order by C13Ref, C13DoH, C13Mon"
        Dt13 = SaguComun.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt13.Rows.Count > 0 Then Existe = True
    End Sub

    ''' <summary>
    ''' Returns each distinct key of the voucher's lines for which Con11Sal has no row. The left
    ''' join leaves C11Cia null exactly for those keys.
    ''' </summary>
    Public Sub Ubica_Con13Det_Sin_Con11Sal(ByVal pIdeCpb As Integer)
        Dim wIdeCpb As Integer = pIdeCpb
        strLibre = "Select C13Cia, C13Ejr, C13Pdo, 
                           C13Ct1, C13Ct2, C13Ct3, C13Ct4, C13Ct5, C13Ct6, C13Ct7,
                           C13Ide, C13Aux, C13CdC, C13Nv1, C13Nv2, C13Nv3, C13Nv4, 
                           C11Cia From " & tCon13Det & "Left Join " & tCon11Sal & "on 
                           C11Cia = C13Cia and C11Ejr = C13Ejr and C11Pdo = C13Pdo and
					       C11Ct1 = C13Ct1 and C11Ct2 = C13Ct2 and C11Ct3 = C13Ct3 and 
					       C11Ct4 = C13Ct4 and C11Ct5 = C13Ct5 and C11Ct6 = C13Ct6 and C11Ct7 = C13Ct7 and
                           C11Ide = C13Ide and C11Aux = C13Aux and
                           C11CdC = C13CdC and C11Nv1 = C13Nv1 and C11Nv2 = C13Nv2 and C11Nv3 = C13Nv3 and C11Nv4 = C13Nv4 " &
                    "Where  C13IdeCpb = " & wIdeCpb & " And C11Cia is null " &
                    "Group by C13Cia, C13Ejr, C13Pdo, 
                             C13Ct1, C13Ct2, C13Ct3, C13Ct4, C13Ct5, C13Ct6, C13Ct7,
                             C13Ide, C13Aux, C13CdC, C13Nv1, C13Nv2, C13Nv3, C13Nv4, C11Cia " &
                    "Order by C13Cia, C13ejr, C13Pdo, 
                             C13Ct1, C13Ct2, C13Ct3, C13Ct4, C13Ct5, C13Ct6, C13Ct7, 
                             C13Ide, C13Aux, C13CdC, C13Nv1, C13Nv2, C13Nv3, C13Nv4 "
        Dt13 = SaguComun.Conex.LeerLibre(strLibre)

    End Sub
    ''' <summary>
    ''' Sums the voucher's lines per full key and side. Example: three lines of 100, 50 and 25 with
    ''' the same key and C13DoH give one row with C13Mon 175 and C13Cantidad 3.
    ''' </summary>
    Public Sub Ubica_Con13Det_Para_Con11Sal(ByVal pIdeCpb As Integer)
        Dim wIdeCpb As Integer = pIdeCpb
        strLibre = "Select C13Cia, C13Ejr, C13Pdo, 
                           C13Ct1, C13Ct2, C13Ct3, C13Ct4, C13Ct5, C13Ct6, C13Ct7,
                           C13Ide, C13Aux, C13CdC, C13Nv1, C13Nv2, C13Nv3, C13Nv4, 
                           C13DoH, Sum(C13Mon) as C13Mon, Sum(C13MonD) as C13MonD, 
                           Count(*) as C13Cantidad, C11Cia From " & tCon13Det & "Left Join " & tCon11Sal & "on 
                           C11Cia = C13Cia and C11Ejr = C13Ejr and C11Pdo = C13Pdo and
					       C11Ct1 = C13Ct1 and C11Ct2 = C13Ct2 and C11Ct3 = C13Ct3 and 
					       C11Ct4 = C13Ct4 and C11Ct5 = C13Ct5 and C11Ct6 = C13Ct6 and C11Ct7 = C13Ct7 and
                           C11Ide = C13Ide and C11Aux = C13Aux and
                           C11CdC = C13CdC and C11Nv1 = C13Nv1 and C11Nv2 = C13Nv2 and C11Nv3 = C13Nv3 and C11Nv4 = C13Nv4 " &
                    "Where  C13IdeCpb = " & wIdeCpb &
                    " Group by C13Cia, C13Ejr, C13Pdo, 
                             C13Ct1, C13Ct2, C13Ct3, C13Ct4, C13Ct5, C13Ct6, C13Ct7,
                             C13Ide, C13Aux, C13CdC, C13Nv1, C13Nv2, C13Nv3, C13Nv4, C13DoH, C11Cia " &
                    "Order by C13Cia, C13ejr, C13Pdo, 
                             C13Ct1, C13Ct2, C13Ct3, C13Ct4, C13Ct5, C13Ct6, C13Ct7, 
                             C13Ide, C13Aux, C13CdC, C13Nv1, C13Nv2, C13Nv3, C13Nv4, C13Doh "
        Dt13 = SaguComun.Conex.LeerLibre(strLibre)

    End Sub
    ''' <summary>
    ''' Builds seven SELECT branches joined by UNION, one per account level. Branch n keeps segments
    ''' 1 to n, zeroes the rest, and joins Con11Tot on the same pattern.
    ''' </summary>
    Public Sub Prepara_Data_Update_Con11Tot(ByVal pIdeCpb As Integer)
        Dim wIdeCpb As Integer = pIdeCpb
        Dim WNivel As Integer = 0
        ' The placeholders "0 as C13Ctn" are replaced one per pass and never restored, so each
        ' branch keeps the segments opened by earlier passes.
        Dim strIniA13 As String = "Select C13IdeCpb, C13Cia, C13Ejr, C13Pdo, 
                                         C13Ct1, 0 as C13Ct2, 0 as C13Ct3, 0 as C13Ct4, 0 as C13Ct5, 0 as C13Ct6, 0 as C13Ct7, 
                                         C13DoH, Sum(C13MON) as C13Mon, Sum(C13MONd) as C13Mond, C1tCia 
                                  From " & tCon13Det
        Dim strFinA13 As String = "Left Join " & tCon11Tot & "on 
                                  C1tCia=C13Cia and C1tEjr=C13Ejr and C1tPdo=C13Pdo and
					              C1tCt1=C13Ct1 and C1tCt2=0 and C1tCt3=0 and 
					              C1tCt4=0 and C1tCt5=0 and C1tCt6=0 and 
					              C1tCt7=0 "
        ' "C13Ct?" is swapped for the current level's column, so branch n only takes lines whose
        ' segment n is above zero.
        Dim strWhrA13 As String = "Where C13IdeCpb = " & wIdeCpb & " and C13Ct? > 0 "
        Dim strGrpA13 As String = "Group by C13IdeCpb, C13Cia, C13Ejr, C13Pdo, C13Ct1, C13DoH, C1tCia "
        Dim strOrdA13 As String = "Order by C13Cia, C13ejr, C13Pdo, C13Ct1, C13Ct2, C13Ct3, C13Ct4, C13Ct5, C13Ct6, C13Ct7 "
        Dim wCta = "C13Ct"
        Dim wCtan = ""
        strLibre = ""
        ' Example: a line with segments 4, 2 and zeros feeds the level 1 branch as (4,0,...) and
        ' the level 2 branch as (4,2,0,...). The branches for levels 3 to 7 reject it.
        While WNivel < 7
            WNivel += 1
            wCta = "C13Ct" & WNivel.ToString
            wCtan = "0 as " & wCta
            strIniA13 = strIniA13.Replace(wCtan, wCta)
            ' The branch's join and grouping take the same segments, so a level meets its own total row.
            strFinA13 = strFinA13.Replace("C1tCt" & WNivel & "=0", "C1tCt" & WNivel & "=" & wCta)
            ' Level 1 needs no change here because C13Ct1 is already in the base grouping.
            If WNivel > 1 Then strGrpA13 = strGrpA13.Replace(", C13DoH", ", " & wCta & ", C13DoH")
            strLibre &= strIniA13
            strLibre &= strFinA13
            wCtan = strWhrA13.Replace("C13Ct?", wCta)
            strLibre &= wCtan
            strLibre &= strGrpA13
            ' Every branch but the last is followed by UNION, and a single ORDER BY applies to the
            ' combined result.
            If WNivel < 7 Then strLibre &= " UNION "
        End While
        strLibre &= strOrdA13
        Dt13 = SaguComun.Conex.LeerLibre(strLibre)
    End Sub


End Class
