' Reads, inserts, updates and deletes rows of the Con31Bco table, keyed by company, bank and
' account (C31Cia, C31Bco, C31Cta), and mirrors the current row in the public C31 fields. LeeReg
' joins in bank names, period dates from Con02EyP, Con03 account data and three counts from
' Con32Bco, then fills display columns in Dt31 and loads the first row through CargarRegistro.
' UbicarEnDt then finds other keys in that cached table. The write methods build their SQL pieces
' in strTabla, strFiltro and strValores from the key fields, so the keys must be set before
' calling them. These string fields stay set between calls, and LeeReg builds its own filter and
' order only when they are empty.
Imports SaguComun

Public Class clCon31
    Dim wFilt As String
    Dim wr() As DataRow

    Public strTabla As String
    Public strCampos As String
    Public strFiltro As String
    Public strOrden As String
    Public strValores As String
    Public Dt31 As DataTable = Nothing
    Public Existe As Boolean = False
    Public HayError As Boolean = True
    Public IOerror As Boolean

    Public C31Cia As Integer = 0
    Public C31Bco As Integer = 0
    Public C31Cta As Integer = 0
    Public C31CtaL As String = " "
    Public C31Ide As Integer = 0
    Public C31Aux As Integer = 0
    Public C31Ejr As Integer = 2000
    Public C31Pdo As Integer = 1
    Public C31Mon As Decimal = 0
    Public C31Ord As Integer = 0
    Public C31Fg1 As Integer = 0
    Public C31Fg2 As Integer = 0

    Public U61Nam As String = " "
    Public U62Nam As String = " "
    Public U62Ctb As String = " "

    Public C31EyP As String = " "
    Public C31BcoCanT As Integer = 0
    Public C31BcoCan0 As Integer = 0
    Public C31BcoCan1 As Integer = 0
    Public C31AuxL As String = " "

    Public C02FehD As String = " "
    Public C02FehH As String = " "
    Public C03CtaE As String = " "
    Public C03Nom As String = " "

    Public K31Cia As Integer = 0
    Public K31Bco As Integer = 0
    Public K31Cta As Integer = 0
    Public OrdenEntrada As Integer = 0

    ''' <summary>
    ''' Each table name ends with a space because it is concatenated straight onto the next SQL
    ''' word, such as an alias, On or Where.
    ''' </summary>
    Dim tCon02e As String = "Con02EyP "
    Dim tCon03c As String = "Con03 "
    Dim tCon31b As String = "Con31Bco "
    Dim tCon32b As String = "Con32Bco "
    Dim tNut61b As String = "Nu61Bco "
    Dim tNut62b As String = "Nu62Bco "

    Public Sub New()
        ' With engine 3, each name is qualified with a prefix: P01LConD for the Con tables and
        ' P01LCajD for the Nu tables.
        If parCualMotor = 3 Then
            tCon02e = SegSagu.Wp01a.P01LConD & "." & tCon02e
            tCon03c = SegSagu.Wp01a.P01LConD & "." & tCon03c
            tCon31b = SegSagu.Wp01a.P01LConD & "." & tCon31b
            tCon32b = SegSagu.Wp01a.P01LConD & "." & tCon32b
            tNut61b = SegSagu.Wp01a.P01LCajD & "." & tNut61b
            tNut62b = SegSagu.Wp01a.P01LCajD & "." & tNut62b
        End If
        strTabla = ""
        strCampos = ""
        strFiltro = ""
        strOrden = ""
        strValores = ""
    End Sub
    Public Sub LeeReg()
        Existe = False

        ' Con03 is joined on C03Cia equal to the C01Cta value of ConDTMem.wCon01c, read when the
        ' query is built.
        strTabla = tCon31b & "a Left join " & tNut61b & "On U61Bco=C31Bco Left Join " & tNut62b & "On U62Bco=C31Bco And U62Cta=C31Cta Left Join " &
                   tCon02e & "On C02Cia=C31Cia And C02Ejr=C31Ejr And C02Pdo=C31Pdo Left Join " &
                   tCon03c & "On C03Cia = " & ConDTMem.wCon01c.C01Cta & " And C03CtaL=C31CtaL "

        ' C31EyP, C31AuxL and the C31BcoCan columns come back as constant placeholders filled per
        ' row below. The three unnamed subqueries count Con32Bco rows of origin 2 for the key: all
        ' of them, those with C32Clb1=0 and those with C32Clb1>0.
        strCampos = "a.*, ' ' as C31EyP, ' ' As C31AuxL, Rtrim(U61Nam) as U61Nam, Rtrim(U62Nam) as U62Nam, Rtrim(U62Ctb) as U62Ctb, " &
           "C02FehD, C02FehH, Rtrim(C03CtaE) as C03CtaE, Rtrim(C03Nom) as C03Nom, 0 as C31BcoCanT, " &
           "0 as C31BcoCan0, 0 as C31BcoCan1, " &
           "(Select Count(*) From " & tCon32b & "Where C32Cia = C31Cia and C32Bco = C31Bco and C32Cta = C31Cta and C32Org=2), " &
           "(Select Count(*) From " & tCon32b & "Where C32Cia = C31Cia and C32Bco = C31Bco and C32Cta = C31Cta and C32Org=2 and C32Clb1=0), " &
           "(Select Count(*) From " & tCon32b & "Where C32Cia = C31Cia and C32Bco = C31Bco and C32Cta = C31Cta and C32Org=2 and C32Clb1>0) "

        ' A filter or order set by the caller, or left over from an earlier call, is used as is.
        ' Otherwise the bank is added only when C31Bco>0, and the account only when both are
        ' positive: Cia 1, Bco 0, Cta 5 gives just C31CIA=1.
        If strFiltro = "" Then
            strFiltro = "C31CIA=" & C31Cia
            If C31Bco > 0 Then
                strFiltro += " And C31Bco=" & C31Bco
                If C31Cta > 0 Then ' Si trae la Cia, el Banco y la Cuenta
                    strFiltro += " And C31Cta=" & C31Cta
                End If
            End If
        End If
        If strOrden = "" Then
            strOrden = "Order By C31Cia, C31Bco, C31Cta"
        End If

        Dt31 = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)

        If Dt31.Rows.Count > 0 Then
            Existe = True

            Dim Ejr, AuxL, IdeL As String
            For Each Rw As DataRow In Dt31.Rows
                'Lleno C31EyP Ejercicio y Periodo
                Ejr = Rw.Item("C31Ejr").ToString + "-0" + Rw.Item("C31Pdo").ToString
                ' Year and period become YYYY-PP. 2024 and 3 give 2024-03. 2024 and 12 give the
                ' eight-character 2024-012, so the extra zero at index 5 is removed, giving
                ' 2024-12.
                If Ejr.Length > 7 Then
                    Ejr = Ejr.Remove(5, 1)
                End If
                Rw.Item("C31EyP") = Ejr
                IdeL = "0" & Rw.Item("C31Ide")
                AuxL = "000000" & Rw.Item("C31Aux")
                ' Ide is padded to at least two digits (5 gives 05) and Aux to seven by keeping
                ' the rightmost seven (45 gives 0000045), so C31AuxL reads like 05-0000045.
                If IdeL.Length > 2 Then
                    IdeL = IdeL.Remove(0, 1)
                End If
                If AuxL.Length > 7 Then
                    AuxL = AuxL.Remove(0, AuxL.Length - 7)
                End If
                Rw.Item("C31AuxL") = IdeL + "-" + AuxL
                Try
                    ' Ordinals 24 to 26 are the three subquery counts only while a.* yields twelve
                    ' columns ahead of the twelve named ones. Any failure reading or storing a
                    ' count leaves 0.
                    Rw.Item("C31BcoCanT") = Rw(24)
                Catch
                    Rw.Item("C31BcoCanT") = 0
                End Try
                Try
                    Rw.Item("C31BcoCan0") = Rw(25)
                Catch
                    Rw.Item("C31BcoCan0") = 0
                End Try
                Try
                    Rw.Item("C31BcoCan1") = Rw(26)
                Catch
                    Rw.Item("C31BcoCan1") = 0
                End Try
            Next
            ' Accepting changes keeps the computed display values from showing as pending edits.
            Dt31.AcceptChanges()

            Call CargarRegistro(Dt31.Rows(0))
        End If
    End Sub
    ''' <summary>
    ''' The key and C31 columns must be present and non-null. In each Try group the joined columns
    ''' fall back to defaults together when any one fails, for example on DBNull from an unmatched
    ''' left join, so one missing name blanks the others in its group.
    ''' </summary>
    Public Sub CargarRegistro(ByRef wr As DataRow)
        C31Cia = wr.Item("C31CIA")
        C31Bco = wr.Item("C31Bco")
        C31Cta = wr.Item("C31CTA")
        C31CtaL = wr.Item("C31CtaL")
        C31Ide = wr.Item("C31Ide")
        C31Aux = wr.Item("C31Aux")
        C31Ejr = wr.Item("C31EJR")
        C31Pdo = wr.Item("C31PDO")
        C31EyP = wr.Item("C31EyP")
        C31Mon = wr.Item("C31Mon")
        C31Ord = wr.Item("C31Ord")
        C31Fg1 = wr.Item("C31Fg1")
        C31Fg2 = wr.Item("C31Fg2")

        C31BcoCanT = wr.Item("C31BcoCanT")
        C31BcoCan0 = wr.Item("C31BcoCan0")
        C31BcoCan1 = wr.Item("C31BcoCan1")

        Try
            U61Nam = wr.Item("U61Nam")
            U62Nam = wr.Item("U62Nam")
            U62Ctb = wr.Item("U62Ctb")
        Catch ex As Exception
            U61Nam = " "
            U62Nam = " "
            U62Ctb = " "
        End Try

        Try
            C03CtaE = wr.Item("C03CtaE")
            C03Nom = wr.Item("C03Nom")
            C31AuxL = wr.Item("C31AuxL")
        Catch ex As Exception
            C03CtaE = " "
            C03Nom = " "
            C31AuxL = "99"
        End Try

        Try
            C02FehD = wr.Item("C02FehD")
            C02FehH = wr.Item("C02FehH")
        Catch ex As Exception
            C02FehD = "    -  -  "
            C02FehH = "    -  -  "
        End Try
        ' K31 is refreshed only for rows with C31Fg2 = 1; other rows leave the previous K31
        ' values.
        If C31Fg2 = 1 Then
            K31Cia = C31Cia
            K31Bco = C31Bco
            K31Cta = C31Cta
        End If
    End Sub
    Public Sub GrabaReg()
        strTabla = tCon31b
        strCampos = "(C31CIA, C31Bco, C31Cta, C31CtaL, C31Ide, C31Aux, C31Ejr, C31Pdo, C31Mon, C31Ord, C31Fg1, C31Fg2)"
        ' Values are separated by semicolons, the same convention Modificar expects, and quotes in
        ' C31CtaL are doubled so the text literal stays closed.
        strValores = "(" & C31Cia & "; " & C31Bco & "; " & C31Cta & "; '" & Replace(C31CtaL, "'", "''") & "'; " & C31Ide & "; " & C31Aux &
                     "; " & C31Ejr & "; " & C31Pdo & "; " & C31Mon & "; " & C31Ord & "; " & C31Fg1 & "; " & C31Fg2 & ")"

        strValores = Separadores(strValores)

        ' IOerror keeps the raw result of WritDatos for the caller to check.
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub
    Public Function ModificarTodo() As Boolean
        strTabla = tCon31b
        ' The SET list rewrites the key columns with the same values the filter uses, so this
        ' cannot move a row to a new key.
        strFiltro = "C31CIA=" & C31Cia & " AND C31Bco=" & C31Bco & " AND C31Cta=" & C31Cta
        strValores = ""
        strValores += "C31CIA = " & C31Cia & "; "
        strValores += "C31Bco = " & C31Bco & "; "
        strValores += "C31CTA = " & C31Cta & "; "
        strValores += "C31CtaL = '" & Replace(C31CtaL, "'", "''") & "'; "
        strValores += "C31Ide = " & C31Ide & "; "
        strValores += "C31Aux = " & C31Aux & "; "
        strValores += "C31EJR = " & C31Ejr & "; "
        strValores += "C31PDO = " & C31Pdo & "; "
        strValores += "C31Mon = " & C31Mon & "; "
        strValores += "C31Ord = " & C31Ord & "; "
        strValores += "C31Fg1 = " & C31Fg1 & "; "
        strValores += "C31Fg2 = " & C31Fg2 & "; "

        strValores = Separadores(strValores)

        ' The result is the negation of what UpdaDatos returns.
        ModificarTodo = Not Conex.UpdaDatos(strTabla, strValores, strFiltro)

    End Function
    ''' <summary>
    ''' The caller must first put Col = value pairs, separated by semicolons, into strValores.
    ''' </summary>
    Public Function Modificar() As Boolean
        strTabla = tCon31b
        strFiltro = "C31CIA=" & C31Cia & " AND C31Bco=" & C31Bco & " AND C31Cta=" & C31Cta

        ' Order matters: commas, such as decimal commas, become periods first, and then semicolons
        ' become the commas SQL needs. A comma inside quoted text also turns into a period.
        strValores = Replace(strValores, ",", ".")
        strValores = Replace(strValores, ";", ",")

        Modificar = Not Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Function
    Public Sub EliminaReg()
        strTabla = tCon31b
        strFiltro = "C31CIA=" & C31Cia & " AND C31Bco=" & C31Bco & " AND C31Cta=" & C31Cta
        ' Deletes the row matching the current key fields.
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
    End Sub
    Public Sub UbicarEnDt()
        Dim Cia As Integer = ConDTMem.wCon01c.C01Cia
        Dim Bco As Integer = C31Bco
        Dim Cta As Integer = C31Cta

        ' The sought bank and account are saved above and then zeroed, so that with an empty
        ' strFiltro the fallback LeeReg loads every account of the company.
        C31Cia = ConDTMem.wCon01c.C01Cia
        C31Bco = 0
        C31Cta = 0
        Existe = False

        ' Dt31 is read only when absent, so the search covers just the rows of the last read. If
        ' LeeReg runs here and finds rows, Existe and the fields already hold its first row, and a
        ' miss below leaves them that way.
        If Dt31 Is Nothing Then
            Call LeeReg()
        End If
        wFilt = "C31Cia = " & Cia & " And C31Bco=" & Bco & " And C31Cta=" & Cta
        wr = Dt31.Select(wFilt)
        If wr.Count > 0 Then
            Existe = True
            Call CargarRegistro(wr(0))
        End If

    End Sub

End Class
