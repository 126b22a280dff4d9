' Keeps one line of an accounting voucher from the Con15Det table in public fields, reads lines
' joined with account (Con03) and concept (Con07) names, and inserts, updates, deletes or flags
' them through Conex. The C15 fields act as a single current record: every batch method loads a
' row into them, overrides voucher-level values from a clCon14 header, then calls GrabaReg or
' Modificar. Lines come from three sources: rows added in memory to Dt15, rows of a clCon13 table
' (Copia_13a15) and rows of a clCon17 table (Pasa_17a15). LeeReg must have filled Dt15 before
' GrabaCpb, Graba_Asientos_15 or AgregaRegistroAlDt walk it, and the batch methods end by calling
' LeeReg again to reload the voucher.
Imports SaguComun

Public Class clCon15

    ''' <summary>
    ''' Table expression, column list and values for the next Conex call; they are shared by all
    ''' methods and overwritten per operation, and LeeReg leaves strTabla as a join, so every writer
    ''' resets it to Con15d.
    ''' </summary>
    Dim strTabla As String
    Dim strCampos As String
    Dim strValores As String
    Public strFiltro = Nothing
    ''' <summary>
    ''' LeeReg fills in its default order only while this is Nothing, so a caller can set another
    ''' order beforehand, and that order then stays for later reads.
    ''' </summary>
    Public strOrden = Nothing

    Public ww13 As clCon13 = Nothing
    Public ww14 As clCon14 = Nothing
    Public ww17 As clCon17 = Nothing

    Public Dt15 As DataTable = Nothing
    Public Dr As DataRow

    ''' <summary>
    ''' Existe is set by LeeReg and Pasa_17a15; HayError and TxtError report problems from GrabaCpb
    ''' and Pasa_17a15.
    ''' </summary>
    Public Existe As Boolean = False
    Public IOerror As Boolean
    Public HayError As Boolean = False
    Public TxtError As String = ""

    Public C15IdeCpb As Integer = 0
    Public C15IdeMov As Integer = 0
    Public C15Cia As Integer = 0
    Public C15Ct1 As Integer = 0
    Public C15Ct2 As Integer = 0
    Public C15Ct3 As Integer = 0
    Public C15Ct4 As Integer = 0
    Public C15Ct5 As Integer = 0
    Public C15Ct6 As Integer = 0
    Public C15Ct7 As Integer = 0
    Public C15CtaL As String = " "
    Public C15CtaE As String = " "
    Public C15Ide As Integer = 0
    Public C15Aux As Integer = 0
    Public C15AuxL As String = " "
    Public C15CdC As String = " "
    Public C15Nv1 As Integer = 0
    Public C15Nv2 As Integer = 0
    Public C15Nv3 As Integer = 0
    Public C15Nv4 As Integer = 0
    Public C15CdcL As String = " "
    Public C15Ejr As Integer = 0
    Public C15Pdo As Integer = 0
    Public C15Tip As Integer = 0
    Public C15Nro As Integer = 0
    Public C15CPB As Integer = 0
    Public C15Feh As String = " "
    Public C15DoH As String = " "
    Public C15Mon As Decimal = 0
    Public C15MonD As Decimal = 0
    Public C15Cod As Integer = 0
    Public C15Ref As Integer = 0
    Public C15FehR As String = " "
    Public C15Orden As Integer = 0
    Public C15Clb As Integer = 0
    Public C15Sys As String = "CON"
    Public C15St1 As Integer = 0

    Public C03CtaE As String = " "
    Public C03Nom As String = " "

    Public C07Nom As String = " "

    ''' <summary>
    ''' Line count and debit, credit and difference totals produced by Pasa_17a15.
    ''' </summary>
    Public wCan As Integer = 0
    Public wDeb As Decimal = 0
    Public wHab As Decimal = 0
    Public wDif As Decimal = 0

    ''' <summary>
    ''' The trailing space lets these names be joined straight to the next keyword, e.g. "Con15Det "
    ''' + "a Left Join " gives "Con15Det a Left Join".
    ''' </summary>
    Dim Con03c As String = "Con03 "
    Dim Con07c As String = "Con07Cpt "
    Dim Con15d As String = "Con15Det "

    Sub New()
        ' For engine 3 each table name gets the trimmed P01LConD value and a dot as prefix, giving
        ' the form "<value>.Con03 ".
        If Conex.parCualMotor = 3 Then
            Con03c = SegSagu.Wp01a.P01LConD.Trim + "." + Con03c
            Con07c = SegSagu.Wp01a.P01LConD.Trim + "." + Con07c
            Con15d = SegSagu.Wp01a.P01LConD.Trim + "." + Con15d
        End If
        strTabla = Con15d
        strCampos = "*"
    End Sub
    ''' <summary>
    ''' Reads every line of voucher C15IdeCpb, or only line C15IdeMov when that is positive, because
    ''' the line filter replaces the voucher filter. Left joins keep lines with no matching account
    ''' or concept, whose names come back null. The account join uses the company in
    ''' ConDTMem.wCon01c.C01Cta and all seven segments. C15MDeb and C15MHab are returned as blank
    ''' columns.
    ''' </summary>
    Public Sub LeeReg()
        Existe = False
        strTabla = Con15d + "a Left Join " + Con03c + "on C03Cia = " & ConDTMem.wCon01c.C01Cta & " And C03Ct1 = C15Ct1 And C03Ct2 = C15Ct2 And C03Ct3 = C15Ct3 
                                             And C03Ct4 = C15Ct4 And C03Ct5 = C15Ct5 And C03Ct6 = C15Ct6
                                             And C03Ct7 = C15Ct7 Left Join " + Con07c + "on C07Cod = C15Cod "
        strCampos = "a.*, ' ' as C15MDeb, ' ' as C15MHab, Trim(C03CtaE) as C03CtaE, rtrim(C03Nom) as C03Nom, rtrim(C07Nom) as C07Nom"
        strFiltro = "C15IdeCpb=" & C15IdeCpb
        If C15IdeMov > 0 Then
            strFiltro = "C15IdeMov=" & C15IdeMov
        End If
        If strOrden Is Nothing Then
            strOrden = " Order by C15DoH, C15CtaL, C15AuxL, C15CdcL"
        End If
        ' Dt15 is replaced, so rows added with AgregaRegistroAlDt and not yet saved are dropped;
        ' with no rows the fields keep their previous values.
        Dt15 = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt15.Rows.Count > 0 Then
            Existe = True
            CargarRegistro(Dt15.Rows(0))
        End If
    End Sub
    ''' <summary>
    ''' A null in any C15 column makes its conversion throw. The C03 and C07 columns exist only in
    ''' rows read through LeeReg's join, so missing or null names fall back to a single space, and
    ''' when the account name is found its edited account text replaces C15CtaE.
    ''' </summary>
    Public Sub CargarRegistro(ByRef wr As DataRow)
        C15IdeCpb = wr.Item("C15IdeCpb")
        C15IdeMov = wr.Item("C15IdeMov")
        C15Cia = wr.Item("C15CIA")
        C15Ct1 = wr.Item("C15Ct1")
        C15Ct2 = wr.Item("C15Ct2")
        C15Ct3 = wr.Item("C15Ct3")
        C15Ct4 = wr.Item("C15Ct4")
        C15Ct5 = wr.Item("C15Ct5")
        C15Ct6 = wr.Item("C15Ct6")
        C15Ct7 = wr.Item("C15Ct7")
        C15CtaL = wr.Item("C15CtaL")
        C15CtaE = wr.Item("C15CtaE")
        C15Ide = wr.Item("C15Ide")
        C15Aux = wr.Item("C15Aux")
        C15AuxL = wr.Item("C15AuxL")
        C15CdC = wr.Item("C15CdC")
        C15Nv1 = wr.Item("C15Nv1")
        C15Nv2 = wr.Item("C15Nv2")
        C15Nv3 = wr.Item("C15Nv3")
        C15Nv4 = wr.Item("C15Nv4")
        C15CdcL = wr.Item("C15CdcL")
        C15Ejr = wr.Item("C15EJR")
        C15Pdo = wr.Item("C15PDO")
        C15Tip = wr.Item("C15TIP")
        C15Nro = wr.Item("C15NRO")
        C15CPB = wr.Item("C15CPB")
        C15Feh = wr.Item("C15FEH")
        C15DoH = wr.Item("C15DoH")
        C15Mon = wr.Item("C15MON")
        C15MonD = wr.Item("C15MOND")
        C15Cod = wr.Item("C15COD")
        C15Ref = wr.Item("C15Ref")
        C15FehR = wr.Item("C15FEHR")
        C15Orden = wr.Item("C15Orden")
        C15Clb = wr.Item("C15Clb")
        C15Sys = wr.Item("C15SYS")
        C15St1 = wr.Item("C15ST1")

        Try
            C03CtaE = wr.Item("C03CtaE")
            C03Nom = wr.Item("C03Nom")
            C15CtaE = C03CtaE
        Catch ex As Exception
            C03CtaE = " "
            C03Nom = " "
        End Try

        Try
            C07Nom = wr.Item("C07Nom")
        Catch ex As Exception
            C07Nom = " "
        End Try

    End Sub
    ''' <summary>
    ''' Inserts the current fields as a new row. A zero or negative C15IdeMov first draws the next
    ''' C00IdeMov counter value, and AuxL and CdcL are rebuilt so the stored keys match their
    ''' numeric parts. When C15Cod is 0, the concept list is loaded on first use and
    ''' Asignar_Numero_ATexto is called with C15Cod and the current C07Nom text.
    ''' </summary>
    Public Sub GrabaReg()

        If C15IdeMov <= 0 Then
            ConDTMem.wCon00a.Nuevo_Numero(C15IdeMov, "C00IdeMov")
        End If

        ArmaAuxL()
        ArmaCdcL()

        If C15Cod = 0 Then
            If ConDTMem.wCon07c Is Nothing Then
                ConDTMem.CargarCon07()
            End If

            ConDTMem.wCon07c.Asignar_Numero_ATexto(C15Cod, C07Nom)

        End If


        strTabla = Con15d
        strCampos = "(C15IdeCpb, C15IdeMov, C15Cia, C15Ct1, C15Ct2, C15Ct3, C15Ct4, C15Ct5, C15Ct6, C15Ct7, C15CtaL, C15CtaE, C15Ide, C15Aux, C15AuxL, C15CdC, C15Nv1, C15Nv2, C15Nv3, C15Nv4, C15CdcL, C15Ejr, C15Pdo, C15Tip, C15Nro, C15CPB, C15Feh, C15DoH, C15Mon, C15MonD, C15Cod, C15Ref, C15FehR, C15Orden, C15Clb, C15Sys, C15St1)"
        ' Values are separated by "; " and must follow the order of strCampos; text goes through
        ' TxtSql, so O'Neil is written as 'O''Neil'.
        strValores = "(" & C15IdeCpb & "; " & C15IdeMov & "; " & C15Cia & "; " & C15Ct1 & "; " & C15Ct2 & "; " & C15Ct3 & "; " & C15Ct4 & "; " & C15Ct5 & "; " & C15Ct6 & "; " & C15Ct7 & "; '" & TxtSql(C15CtaL) & "'; '" & TxtSql(C15CtaE) & "'; " & C15Ide & "; " & C15Aux & "; '" & TxtSql(C15AuxL) & "'; '" & TxtSql(C15CdC) & "'; " & C15Nv1 & "; " &
                      C15Nv2 & "; " & C15Nv3 & "; " & C15Nv4 & "; '" & TxtSql(C15CdcL) & "'; " &
                      C15Ejr & "; " & C15Pdo & "; " & C15Tip & "; " & C15Nro & "; " & C15CPB & "; '" & TxtSql(C15Feh) & "'; '" & TxtSql(C15DoH) & "'; " & C15Mon & "; " & C15MonD & "; " & C15Cod & "; " & C15Ref & "; '" & TxtSql(C15FehR) & "'; " & C15Orden & "; " & C15Clb & "; '" & TxtSql(C15Sys) & "'; " & C15St1 & ")"
        ' Amounts are concatenated with the current culture, so a comma decimal separator is
        ' turned into a dot here, for example 1234,50 becomes 1234.50. This must run before the
        ' semicolon swap, or the field separators would become dots. Text values are left out
        ' of the swaps, so a comma or semicolon in them is stored as typed.
        strValores = Separadores(strValores)
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)

    End Sub
    ''' <summary>
    ''' Refuses to write when the header has no voucher id. Otherwise only Dt15 rows with C15IdeMov
    ''' 0, which are lines added in memory, are inserted under the header's id, number and CPB with
    ''' Clb and St1 cleared; rows that already have an id are skipped. The voucher is then reloaded.
    ''' </summary>
    Public Sub GrabaCpb(ByRef pww14 As clCon14)
        ww14 = pww14

        If ww14.C14IdeCpb = 0 Then
            TxtError = "Falta el Numero de I.D. del Comprobante. No se Graba."
            HayError = True
        Else
            For Each wDr As DataRow In Dt15.Rows
                CargarRegistro(wDr)

                If C15IdeMov = 0 Then

                    C15IdeCpb = ww14.C14IdeCpb
                    C15Nro = ww14.C14Nro
                    C15CPB = ww14.C14CPB
                    C15Clb = 0
                    C15St1 = 0

                    GrabaReg()
                End If
            Next
            C15IdeCpb = ww14.C14IdeCpb
            C15IdeMov = 0
            LeeReg()
        End If
    End Sub
    ''' <summary>
    ''' pDt14 must hold at least one row, since its first row becomes the header. Every Dt15 line
    ''' gets the header's company, year, period, type, number, date and system with St1 cleared, and
    ''' is inserted when it has no id or updated through Modificar otherwise.
    ''' </summary>
    Public Sub Graba_Asientos_15(pDt14 As DataTable)

        ww14 = New clCon14
        ww14.Dt14 = pDt14.Copy
        ww14.CargarRegistro(ww14.Dt14.Rows(0))

        For Each wDr As DataRow In Dt15.Rows

            CargarRegistro(wDr)

            C15IdeCpb = ww14.C14IdeCpb
            C15Cia = ww14.C14Cia
            C15Ejr = ww14.C14Ejr
            C15Pdo = ww14.C14Pdo
            C15Tip = ww14.C14Tip
            C15Nro = ww14.C14Nro
            C15CPB = ww14.C14CPB
            C15Feh = ww14.C14Feh
            C15Sys = ww14.C14Sys
            C15St1 = 0

            If C15IdeMov = 0 Then
                ' The id is drawn here, so GrabaReg finds a positive C15IdeMov and does not draw a
                ' second one.
                ConDTMem.wCon00a.Nuevo_Numero(C15IdeMov, "C00IdeMov")
                C15Clb = 0
                GrabaReg()
            Else
                Modificar()
            End If

        Next
        C15IdeCpb = ww14.C14IdeCpb
        C15IdeMov = 0
        LeeReg()
    End Sub

    ''' <summary>
    ''' Updates the row whose id is C15IdeMov with every field, C15IdeCpb included, so a line can be
    ''' moved to another voucher. Values get the same quoting and separator conversion as the
    ''' insert, and the outcome is left in IOerror.
    ''' </summary>
    Public Function Modificar() As Boolean

        strTabla = Con15d
        strFiltro = "C15IdeMov=" & C15IdeMov

        strValores =
            "C15IdeCpb = " & C15IdeCpb & "; C15CIA = " & C15Cia &
                "; C15Ct1 = " & C15Ct1 & "; C15Ct2 = " & C15Ct2 & "; C15Ct3 = " & C15Ct3 & "; C15Ct4 = " & C15Ct4 & "; C15Ct5 = " & C15Ct5 & "; C15Ct6 = " & C15Ct6 & "; C15Ct7 = " & C15Ct7 & "; C15CtaL = '" & TxtSql(C15CtaL) & "'; C15CtaE = '" & TxtSql(C15CtaE) & "'; C15Ide = " & C15Ide & "; C15Aux = " & C15Aux & "; C15AuxL = '" & TxtSql(C15AuxL) & "'; C15CdC = '" & TxtSql(C15CdC) & "'" &
                "; C15Nv1 = " & C15Nv1 & "; C15Nv2 = " & C15Nv2 &
                "; C15Nv3 = " & C15Nv3 & "; C15Nv4 = " & C15Nv4 &
                "; C15CdCL = '" & TxtSql(C15CdcL) & "'" &
                "; C15EJR = " & C15Ejr & "; C15PDO = " & C15Pdo &
                "; C15TIP = " & C15Tip & "; C15NRO = " & C15Nro &
                "; C15CPB = " & C15CPB & "; C15FEH = '" & TxtSql(C15Feh) & "'; C15DoH = '" & TxtSql(C15DoH) & "'" &
                "; C15MON = " & C15Mon & "; C15MOND = " & C15MonD &
                "; C15COD = " & C15Cod & "; C15Ref = " & C15Ref & "; C15FehR = '" & TxtSql(C15FehR) & "'" &
                "; C15Orden = " & C15Orden &
                "; C15Clb = " & C15Clb &
                "; C15SYS = '" & TxtSql(C15Sys) & "'" &
                "; C15ST1 = " & C15St1

        strValores = Separadores(strValores)
        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)

    End Function
    ''' <summary>
    ''' Doubles single quotes so text can sit inside a quoted literal; Nothing is returned
    ''' unchanged.
    ''' </summary>
    Private Function TxtSql(ByVal pVal As String) As String
        If pVal Is Nothing Then
            Return pVal
        End If
        Return pVal.Replace("'", "''")
    End Function
    ''' <summary>
    ''' Deletes the whole voucher when C15IdeMov is 0, or just that line when it is positive.
    ''' </summary>
    Public Sub EliminaReg()
        strTabla = Con15d
        strFiltro = "C15IdeCpb=" & C15IdeCpb
        If C15IdeMov > 0 Then
            strFiltro = "C15IdeMov=" & C15IdeMov
        End If
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
    End Sub
    ''' <summary>
    ''' Sets St1 to 1 on lines of the voucher not already flagged; unlike EliminaReg, a positive
    ''' C15IdeMov is added to the voucher filter, so both must match.
    ''' </summary>
    Public Sub MarcaPasadoA13()
        strTabla = Con15d
        strValores = "C15St1 = 1"
        strFiltro = "C15IdeCpb = " & C15IdeCpb & " and C15St1 <> 1 "
        If C15IdeMov > 0 Then
            strFiltro = strFiltro & " and C15IdeMov =" & C15IdeMov
        End If
        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub

    ''' <summary>
    ''' Needs Dt15 loaded by LeeReg so that its columns, C07Nom included, exist. AcceptChanges
    ''' leaves the new row in the unchanged state; it reaches the database only through GrabaCpb,
    ''' which picks out rows with C15IdeMov 0.
    ''' </summary>
    Public Sub AgregaRegistroAlDt()
        Dim DrAdd As DataRow

        DrAdd = Dt15.NewRow
        DrAdd("C15IdeCpb") = C15IdeCpb
        DrAdd("C15IdeMov") = C15IdeMov
        DrAdd("C15Cia") = C15Cia
        DrAdd("C15Ct1") = C15Ct1
        DrAdd("C15Ct2") = C15Ct2
        DrAdd("C15Ct3") = C15Ct3
        DrAdd("C15Ct4") = C15Ct4
        DrAdd("C15Ct5") = C15Ct5
        DrAdd("C15Ct6") = C15Ct6
        DrAdd("C15Ct7") = C15Ct7
        DrAdd("C15CtaL") = C15CtaL
        DrAdd("C15CtaE") = C15CtaE
        DrAdd("C15Ide") = C15Ide
        DrAdd("C15Aux") = C15Aux
        DrAdd("C15AuxL") = C15AuxL
        DrAdd("C15CdC") = C15CdC
        DrAdd("C15Nv1") = C15Nv1
        DrAdd("C15Nv2") = C15Nv2
        DrAdd("C15Nv3") = C15Nv3
        DrAdd("C15Nv4") = C15Nv4
        DrAdd("C15CdcL") = C15CdcL
        DrAdd("C15Ejr") = C15Ejr
        DrAdd("C15Pdo") = C15Pdo
        DrAdd("C15Tip") = C15Tip
        DrAdd("C15Nro") = C15Nro
        DrAdd("C15CPB") = C15CPB
        DrAdd("C15Feh") = C15Feh
        DrAdd("C15DoH") = C15DoH
        DrAdd("C15Mon") = C15Mon
        DrAdd("C15MonD") = C15MonD
        DrAdd("C15Cod") = C15Cod
        DrAdd("C15Ref") = C15Ref
        DrAdd("C15FehR") = C15FehR
        DrAdd("C15Orden") = C15Orden
        DrAdd("C15Clb") = C15Clb
        DrAdd("C15Sys") = C15Sys
        DrAdd("C15St1") = C15St1
        DrAdd("C07Nom") = C07Nom

        Dt15.Rows.Add(DrAdd)

        Dt15.AcceptChanges()

    End Sub
    ''' <summary>
    ''' Builds a nine-character key: C15Ide as at least two digits, then C15Aux padded to seven. Ide
    ''' 3 and Aux 45 give "03" + "0000045" = "030000045". Aux 123456789 keeps only its last seven
    ''' digits, "3456789", while an Ide of three or more digits is not cut, so the key grows. Ide 0
    ''' gives "000000000" whatever Aux holds.
    ''' </summary>
    Public Sub ArmaAuxL()
        Dim wAux As String

        If C15Ide = 0 Then
            C15AuxL = "000000000"
        Else

            wAux = C15Ide
            If wAux.Length < 2 Then
                wAux = "0" + wAux
            End If

            C15AuxL = "000000" + C15Aux.ToString
            If C15AuxL.Length > 7 Then
                C15AuxL = Microsoft.VisualBasic.Right(C15AuxL, 7)
            End If

            C15AuxL = wAux + C15AuxL

        End If
    End Sub
    ''' <summary>
    ''' Blank cost centre gives "  00000000". Otherwise the code is padded to at least two
    ''' characters and followed by the four levels as two-digit groups: code "A" with levels 1, 2,
    ''' 10, 0 gives "A " + "01" + "02" + "10" + "00" = "A 01021000". Codes longer than two
    ''' characters are kept whole.
    ''' </summary>
    Public Sub ArmaCdcL()

        If C15CdC.Trim = "" Then
            C15CdcL = "  00000000"
            Exit Sub
        End If

        C15CdcL = C15CdC
        If C15CdcL.Length < 2 Then
            C15CdcL = C15CdcL + " "
        End If

        ArmaCdcDos(C15Nv1)
        ArmaCdcDos(C15Nv2)
        ArmaCdcDos(C15Nv3)
        ArmaCdcDos(C15Nv4)

    End Sub
    ''' <summary>
    ''' Values 0 to 9 get a leading zero; 100 or more adds three digits and lengthens the key.
    ''' </summary>
    Private Sub ArmaCdcDos(ByRef pNiv As Integer)
        Dim wVal As String

        wVal = pNiv
        If wVal.Length < 2 Then
            wVal = "0" + wVal
        End If

        C15CdcL = C15CdcL + wVal

    End Sub


    ''' <summary>
    ''' Each clCon13 row is mapped, given the header's voucher id, year, period, type, number, CPB,
    ''' date and system, has FehR set equal to the date and C15IdeMov set to 0 so GrabaReg draws a
    ''' new id, and is inserted. The company comes from the clCon13 row, not the header. LeeReg then
    ''' reloads the voucher id left in C15IdeCpb, which is the header's when at least one row was
    ''' copied.
    ''' </summary>
    Public Sub Copia_13a15(ByRef pww13 As clCon13, ByRef pww14 As clCon14)

        ww13 = pww13
        ww14 = pww14

        ' ww13's own Dr field is the loop variable, so it moves along the rows as the loop runs.
        For Each ww13.Dr In ww13.Dt13.Rows()

            Pasa13a15Row(ww13.Dr)
            C15IdeCpb = ww14.C14IdeCpb
            C15IdeMov = 0
            C15Ejr = ww14.C14Ejr
            C15Pdo = ww14.C14Pdo
            C15Tip = ww14.C14Tip
            C15Nro = ww14.C14Nro
            C15CPB = ww14.C14CPB
            C15Feh = ww14.C14Feh
            C15FehR = C15Feh
            C15Clb = 0
            C15St1 = 0
            C15Sys = ww14.C14Sys

            GrabaReg()
        Next

        strFiltro = ""
        C15IdeMov = 0
        LeeReg()

    End Sub
    ''' <summary>
    ''' CtaL and CtaE are passed with the seven segments to CreaCta_Lin_Edt instead of being read
    ''' from the row, so ConDTMem.wCon03a must already be loaded; this method does not load it. St1
    ''' is not copied and keeps its previous value.
    ''' </summary>
    Public Sub Pasa13a15Row(ByRef wr As DataRow)

        C15IdeCpb = wr.Item("C13IdeCpb")
        C15IdeMov = wr.Item("C13IdeMov")
        C15Cia = wr.Item("C13CIA")
        C15Ct1 = wr.Item("C13Ct1")
        C15Ct2 = wr.Item("C13Ct2")
        C15Ct3 = wr.Item("C13Ct3")
        C15Ct4 = wr.Item("C13Ct4")
        C15Ct5 = wr.Item("C13Ct5")
        C15Ct6 = wr.Item("C13Ct6")
        C15Ct7 = wr.Item("C13Ct7")

        ConDTMem.wCon03a.CreaCta_Lin_Edt(C15CtaL, C15CtaE, C15Ct1, C15Ct2, C15Ct3, C15Ct4, C15Ct5, C15Ct6, C15Ct7)

        C15Ide = wr.Item("C13Ide")
        C15Aux = wr.Item("C13Aux")
        C15AuxL = wr.Item("C13AuxL")
        C15CdC = wr.Item("C13CdC")

        C15Nv1 = wr.Item("C13Nv1")
        C15Nv2 = wr.Item("C13Nv2")
        C15Nv3 = wr.Item("C13Nv3")
        C15Nv4 = wr.Item("C13Nv4")
        C15CdcL = wr.Item("C13CdcL")

        C15Ejr = wr.Item("C13EJR")
        C15Pdo = wr.Item("C13PDO")
        C15Tip = wr.Item("C13TIP")
        C15Nro = wr.Item("C13NRO")
        C15CPB = wr.Item("C13CPB")
        C15Feh = wr.Item("C13FEH")
        C15DoH = wr.Item("C13DoH")
        C15Mon = wr.Item("C13MON")
        C15MonD = wr.Item("C13MOND")
        C15Cod = wr.Item("C13COD")
        C15Ref = wr.Item("C13Ref")
        C15FehR = wr.Item("C13FEHR")
        C15Orden = wr.Item("C13Orden")
        C15Clb = wr.Item("C13Clb")
        C15Sys = wr.Item("C13SYS")

    End Sub

    ''' <summary>
    ''' Moves the lines of voucher pIdeCpb from the clCon17 table into Con15Det. HayError starts
    ''' True so the early exit reports an error. Inserted amounts are totalled by side: debits of
    ''' 100 against credits of 60 and 40 give wDif 0, while credits of only 60 leave wDif 40 and
    ''' flag the voucher as unbalanced, although the lines stay written.
    ''' </summary>
    Public Sub Pasa_17a15(pIdeCpb As Integer)
        Existe = False
        HayError = True
        TxtError = ""
        wCan = 0
        wDeb = 0
        wHab = 0
        ww17 = New clCon17(Nothing)

        ww17.C17IdeCpb = pIdeCpb
        ww17.LeeReg()
        If ww17.Dt17.Rows.Count < 1 Then
            TxtError = "Comprobante: " & pIdeCpb & ", Not tiene registros asociados"
            Exit Sub
        End If
        Existe = True
        If ConDTMem.wCon03a Is Nothing Then ConDTMem.CargarCon03()

        For Each ww17.Dr In ww17.Dt17.Rows

            Call Pasa_17a15_Uno(ww17.Dr)
            GrabaReg()
            ' A True IOerror counts as a failed insert, so that line is neither counted nor added
            ' to the totals.
            If IOerror Then
            Else
                wCan += 1
                ' Any value other than "D", a blank or lowercase "d" included, is summed as a
                ' credit.
                If C15DoH = "D" Then
                    wDeb += C15Mon
                Else
                    wHab += C15Mon
                End If
            End If
        Next

        ' The pending lines of the voucher are deleted only when every insert succeeded.
        If wCan = ww17.Dt17.Rows.Count Then
            ww17.C17IdeCpb = pIdeCpb
            ww17.C17IdeMov = 0
            ww17.EliminaReg()
        End If

        HayError = False
        If wCan < 1 Then
            TxtError = "No se grabo ningun asiento"
            HayError = True
            Exit Sub
        End If

        wDif = wDeb - wHab
        If wDif = 0 Then
        Else
            TxtError = "Comprobante Descuadrado"
            HayError = True
        End If

    End Sub
    ''' <summary>
    ''' CtaE comes from CreaCta_Lin_Edt while CtaL is then taken from the row. C15Nro is set to the
    ''' voucher id, not read from a column, and the concept text goes into C07Nom for GrabaReg's
    ''' code lookup. A nonzero C17IdeMov is kept as the new line id. St1 is not set and keeps its
    ''' previous value.
    ''' </summary>
    Private Sub Pasa_17a15_Uno(ByRef wr As DataRow)

        C15IdeCpb = wr.Item("C17IdeCpb")
        C15IdeMov = wr.Item("C17IdeMov")
        C15Cia = wr.Item("C17CIA")
        C15Ct1 = wr.Item("C17Ct1")
        C15Ct2 = wr.Item("C17Ct2")
        C15Ct3 = wr.Item("C17Ct3")
        C15Ct4 = wr.Item("C17Ct4")
        C15Ct5 = wr.Item("C17Ct5")
        C15Ct6 = wr.Item("C17Ct6")
        C15Ct7 = wr.Item("C17Ct7")
        ConDTMem.wCon03a.CreaCta_Lin_Edt(C15CtaL, C15CtaE, C15Ct1, C15Ct2, C15Ct3, C15Ct4, C15Ct5, C15Ct6, C15Ct7)
        C15CtaL = wr.Item("C17CtaL")
        C15Ide = wr.Item("C17Ide")
        C15Aux = wr.Item("C17Aux")
        C15AuxL = wr.Item("C17AuxL")
        C15CdC = wr.Item("C17CdC")
        C15Nv1 = wr.Item("C17Nv1")
        C15Nv2 = wr.Item("C17Nv2")
        C15Nv3 = wr.Item("C17Nv3")
        C15Nv4 = wr.Item("C17Nv4")
        C15CdcL = wr.Item("C17CdcL")
        C15Ejr = wr.Item("C17EJR")
        C15Pdo = wr.Item("C17PDO")
        C15Tip = wr.Item("C17TIP")
        C15Nro = C15IdeCpb

        C15CPB = wr.Item("C17CPB")
        C15Feh = wr.Item("C17FEH")
        C15DoH = wr.Item("C17DoH")
        C15Mon = wr.Item("C17MON")
        C15MonD = wr.Item("C17MOND")
        C15Cod = wr.Item("C17COD")
        C07Nom = wr.Item("C17CPT")
        C15Ref = wr.Item("C17Ref")
        C15FehR = wr.Item("C17FEHR")
        C15Orden = wr.Item("C17Orden")
        C15Clb = 0
        C15Sys = wr.Item("C17SYS")


    End Sub



End Class
