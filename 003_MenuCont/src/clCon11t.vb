' Keeps Con11Tot rows of account totals per company, year and period in step with posted detail
' lines. The public fields act as a shared record buffer: LeeReg, GrabaReg and EliminaReg read,
' insert and delete one row keyed by them, and CargarRegistro fills the buffer from a read row.
' ActualizaMayor_xx adds one clCon13 detail line to the account's row and to every shorter prefix
' of its segments. Actualiza_Con11Tot_Con13Det applies all detail lines of one voucher to the
' exact account rows only. Both first insert a zeroed row when the account has none, so that their
' UPDATE statements have a row to change.
Option Strict Off
Option Explicit On

Imports SaguComun

Public Class clCon11t

    ''' <summary>
    ''' Statement parts shared across methods: each method sets the ones it needs before calling
    ''' Conex, and ModificarComun uses strTabla, strValores and strFiltro exactly as the caller left
    ''' them.
    ''' </summary>
    Private strTabla As String
    Private strCampos As String
    Private strValores As String
    Private strFiltro As String
    Private strOrden As String
    Private strLibre As String = ""

    ''' <summary>
    ''' The detail line being applied; ActualizaMayor_xx sets it from its argument, and
    ''' Actualiza_Con11Tot_Con13Det sets it to a new instance.
    ''' </summary>
    Private ww13 As clCon13

    Public Dt11t As DataTable = Nothing
    Public dr As DataRow
    Public Existe As Boolean = False
    Public IOerror As Boolean
    Public HayError As Boolean = False
    Public TxtError As String = ""

    ''' <summary>
    ''' Record buffer, filled by CargarRegistro or by callers and read by the write and update
    ''' methods. Ct1..Ct7 are account segments, and C1TNRO counts the leading nonzero ones.
    ''' </summary>
    Public C1TCia As Integer = 0
    Public C1TEjr As Integer = 0
    Public C1TCt1 As Integer = 0
    Public C1TCt2 As Integer = 0
    Public C1TCt3 As Integer = 0
    Public C1TCt4 As Integer = 0
    Public C1TCt5 As Integer = 0
    Public C1TCt6 As Integer = 0
    Public C1TCt7 As Integer = 0
    Public C1TCtaL As String = " "
    Public C1TPdo As Integer = 0
    Public C1TNRO As Integer = 0
    Public C1TDeb As Decimal = 0
    Public C1THab As Decimal = 0
    Public C1TSal As Decimal = 0
    Public C1TDebD As Decimal = 0
    Public C1THabD As Decimal = 0
    Public C1TSalD As Decimal = 0
    ''' <summary>
    ''' Table name with a trailing space; the constructor may prefix it with a qualifier.
    ''' </summary>
    Dim tCon11t As String = "Con11Tot "


    Sub New()

        ' With Conex.parCualMotor = 3 the name is qualified with SegSagu.Wp01a.P01LConD and a dot,
        ' and every later statement uses that qualified name.
        If Conex.parCualMotor = 3 Then
            tCon11t = SegSagu.Wp01a.P01LConD & "." & tCon11t
        End If

        strTabla = tCon11t
        strCampos = "*"
    End Sub

    Sub LeeReg()
        Dim i As Integer
        Existe = False
        strTabla = tCon11t
        strCampos = "*"
        ' The key is company, linear account text, year and period, and quotes in C1TCtaL are
        ' doubled so the literal stays closed. Segments are not in this filter, so C1TCtaL must
        ' already match them.
        strFiltro = "C1TCia=" & C1TCia & " and C1TCtaL='" & Replace(C1TCtaL, "'", "''") & "' and C1TEjr=" & C1TEjr & " and C1TPdo=" & C1TPdo
        strOrden = " Order by C1TCia, C1TCtaL, C1TEjr, C1TPdo"
        Dt11t = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        ' Only the first row found is loaded; with none, Existe stays False and the buffer keeps
        ' its previous values.
        i = Dt11t.Rows.Count
        If i > 0 Then
            Existe = True
            CargarRegistro(Dt11t.Rows.Item(0))
        End If
    End Sub

    ''' <summary>
    ''' Copies one row into the buffer with implicit conversions under Option Strict Off. C1TSal and
    ''' C1TSalD are not read; GrabaReg derives them from debit and credit.
    ''' </summary>
    Sub CargarRegistro(ByRef wr As DataRow)
        C1TCia = wr.Item("C1TCIA")
        C1TEjr = wr.Item("C1TEjr")
        C1TCt1 = wr.Item("C1TCt1")
        C1TCt2 = wr.Item("C1TCt2")
        C1TCt3 = wr.Item("C1TCt3")
        C1TCt4 = wr.Item("C1TCt4")
        C1TCt5 = wr.Item("C1TCt5")
        C1TCt6 = wr.Item("C1TCt6")
        C1TCt7 = wr.Item("C1TCt7")
        C1TCtaL = wr.Item("C1TCtaL")
        C1TPdo = wr.Item("C1TPdo")
        C1TNRO = wr.Item("C1TNRO")
        C1TDeb = wr.Item("C1TDeb")
        C1THab = wr.Item("C1THab")
        C1TDebD = wr.Item("C1TDebD")
        C1THabD = wr.Item("C1THabD")
    End Sub

    Sub GrabaReg()

        C1TSal = C1TDeb - C1THab
        C1TSalD = C1TDebD - C1THabD

        ' C1TCtaL is rebuilt from the segments before saving, so a stale value in the buffer is
        ' replaced.
        CreaCtaLineal()

        ' C1TNRO ends as the number of segments before the first zero, since the lowest zero
        ' segment is tested last. Example: segments 1,3,0,0,0,0,0 give 7, then 6, 5, 4, 3, then 2
        ' at Ct3, and the nonzero Ct2 and Ct1 leave it at 2.
        C1TNRO = 7
        If C1TCt7 = 0 Then C1TNRO = 6
        If C1TCt6 = 0 Then C1TNRO = 5
        If C1TCt5 = 0 Then C1TNRO = 4
        If C1TCt4 = 0 Then C1TNRO = 3
        If C1TCt3 = 0 Then C1TNRO = 2
        If C1TCt2 = 0 Then C1TNRO = 1
        If C1TCt1 = 0 Then C1TNRO = 0

        strTabla = tCon11t
        strCampos = "(C1TCIA, C1TEjr, C1TCt1, C1TCt2, C1TCt3, C1TCt4, C1TCt5, C1TCt6, C1TCt7, " &
                    "C1TCtaL, C1TPdo, C1TNRO, C1TDeb, C1THab, C1tSal, C1TDebD, C1THabD, C1tSalD)"
        ' Values are joined with semicolons rather than commas, so a decimal written with a comma
        ' under the current culture is not taken for a separator; Separadores receives the list
        ' before WritDatos.
        strValores = "(" & C1TCia & "; " & C1TEjr & "; " & C1TCt1 & "; " & C1TCt2 & "; " & C1TCt3 & "; " & C1TCt4 & "; " & C1TCt5 & "; " &
                     C1TCt6 & "; " & C1TCt7 & "; '" & Replace(C1TCtaL, "'", "''") & "'; " & C1TPdo & "; " & C1TNRO & "; " &
                     C1TDeb & "; " & C1THab & "; " & C1TSal & "; " & C1TDebD & "; " & C1THabD & "; " & C1TSalD & ")"
        strValores = Separadores(strValores)

        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub

    Sub EliminaReg()

        strTabla = tCon11t
        ' Same key as LeeReg, so it removes every row matching company, linear account, year and
        ' period.
        strFiltro = "C1TCia=" & C1TCia & " and C1TCtaL='" & Replace(C1TCtaL, "'", "''") & "' and C1TEjr=" & C1TEjr & " and C1TPdo=" & C1TPdo
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
    End Sub

    ''' <summary>
    ''' Turns the semicolon-separated SET list into SQL: commas from culture-formatted decimals
    ''' become points first, then semicolons become commas. Reversing the order would turn the new
    ''' separators into points too. Example: "C1TDeb = (C1TDeb+12,5); C1TDebD = (C1TDebD+0)" becomes
    ''' "C1TDeb = (C1TDeb+12.5), C1TDebD = (C1TDebD+0)".
    ''' </summary>
    Function ModificarComun() As Boolean
        strValores = Replace(strValores, ",", ".")
        strValores = Replace(strValores, ";", ",")
        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)

    End Function

    ''' <summary>
    ''' Posts one detail line to its account row and every ancestor level. The row is looked up by
    ''' the detail's own linear account C13CtaL and is created zeroed if missing.
    ''' </summary>
    Sub ActualizaMayor_xx(ByRef pww13 As clCon13)
        Dim wc, wNro, wi As Integer
        Dim wMon, wMonD As Decimal
        Dim wCta As String
        ww13 = pww13
        HayError = False
        IOerror = False

        If ww13.C13Ct1 <> 0 Then C1TNRO += 1
        If ww13.C13Ct2 <> 0 Then C1TNRO += 1
        If ww13.C13Ct3 <> 0 Then C1TNRO += 1
        If ww13.C13Ct4 <> 0 Then C1TNRO += 1
        If ww13.C13Ct5 <> 0 Then C1TNRO += 1
        If ww13.C13Ct6 <> 0 Then C1TNRO += 1
        If ww13.C13Ct7 <> 0 Then C1TNRO += 1

        C1TCia = ww13.C13Cia
        C1TEjr = ww13.C13Ejr
        C1TCt1 = ww13.C13Ct1
        C1TCt2 = ww13.C13Ct2
        C1TCt3 = ww13.C13Ct3
        C1TCt4 = ww13.C13Ct4
        C1TCt5 = ww13.C13Ct5
        C1TCt6 = ww13.C13Ct6
        C1TCt7 = ww13.C13Ct7
        C1TCtaL = ww13.C13CtaL

        C1TPdo = ww13.C13Pdo
        C1TDeb = 0
        C1THab = 0
        C1TDebD = 0
        C1THabD = 0

        ' After LeeReg or GrabaReg, C1TNRO holds the stored or newly computed depth, which the
        ' roll-up loop below uses.
        LeeReg()
        If Not Existe Then
            GrabaReg()
        End If

        wc = 1
        wMon = ww13.C13Mon
        wMonD = ww13.C13MonD

        ' A reversal subtracts both amounts and lowers the C1TCan counter by one instead of
        ' raising it.
        If ww13.EsReverso Then
            wc *= -1
            wMon *= -1
            wMonD *= -1
        End If

        strTabla = tCon11t
        strValores = ""
        ' Any C13DoH other than "D" is posted to the credit side.
        If ww13.C13DoH = "D" Then
            strValores = strValores & "C1TDeb = (C1TDeb+" & wMon & "); C1TDebD = (C1TDebD+" & wMonD & "); "
        Else
            strValores = strValores & "C1THab = (C1THab+" & wMon & "); C1THabD = (C1THabD+" & wMonD & "); "
        End If

        strValores = strValores & "C1tSal = (C1tDeb - C1tHab); C1tSalD = (C1tDebD - C1tHabD); "

        strValores = strValores & "C1TCan = (C1TCan+" & wc & ")"
        ' Same conversion as in ModificarComun, and in the same order.
        strValores = Replace(strValores, ",", ".")
        strValores = Replace(strValores, ";", ",")

        wNro = C1TNRO
        wCta = ""
        ' One UPDATE per level, from the account's depth down to 0: segments up to wi keep their
        ' values and the rest must be 0. Example: segments 1,3,5 with C1TNRO 3 update keys
        ' 1-3-5-0…, 1-3-0…, 1-0-0… and 0-0-0…. Only the account's own row is inserted above, so an
        ' UPDATE for a missing ancestor row changes nothing, and IOerror keeps only the last
        ' level's result.
        For wi = wNro To 0 Step -1
            If wi >= 1 Then
                wCta = " and C1TCt1 =" & C1TCt1
            Else
                wCta = " and C1TCt1 =" & 0
            End If

            If wi >= 2 Then
                wCta = wCta & " and C1TCt2 =" & C1TCt2
            Else
                wCta = wCta & " and C1TCt2 =" & 0
            End If

            If wi >= 3 Then
                wCta = wCta & " and C1TCt3 =" & C1TCt3
            Else
                wCta = wCta & " and C1TCt3 =" & 0
            End If

            If wi >= 4 Then
                wCta = wCta & " and C1TCt4 =" & C1TCt4
            Else
                wCta = wCta & " and C1TCt4 =" & 0
            End If

            If wi >= 5 Then
                wCta = wCta & " and C1TCt5 =" & C1TCt5
            Else
                wCta = wCta & " and C1TCt5 =" & 0
            End If

            If wi >= 6 Then
                wCta = wCta & " and C1TCt6 =" & C1TCt6
            Else
                wCta = wCta & " and C1TCt6 =" & 0
            End If

            If wi >= 7 Then
                wCta = wCta & " and C1TCt7 =" & C1TCt7
            Else
                wCta = wCta & " and C1TCt7 =" & 0
            End If

            strFiltro = "C1TCia=" & C1TCia & " and C1TEjr=" & C1TEjr & " and C1TPdo=" & C1TPdo & wCta

            IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)
        Next
    End Sub

    ''' <summary>
    ''' Applies every detail line of voucher pIdeCpb to its exact account row only, with no ancestor
    ''' levels, reversal sign or C1TCan change. Rows come from Prepara_Data_Update_Con11Tot and
    ''' carry a C1tCia column beside the detail columns.
    ''' </summary>
    Sub Actualiza_Con11Tot_Con13Det(pIdeCpb As Integer)
        ww13 = New clCon13
        ww13.Prepara_Data_Update_Con11Tot(pIdeCpb)

        If ww13.Dt13.Rows.Count < 1 Then Exit Sub

        ' ww13.Dr itself is the loop variable, so each row is read through it and then copied into
        ' ww13's fields.
        For Each ww13.Dr In ww13.Dt13.Rows
            ww13.C13IdeCpb = ww13.Dr.Item("C13IdeCpb")
            ww13.C13Cia = ww13.Dr.Item("C13CIA")
            ww13.C13Ejr = ww13.Dr.Item("C13EJR")
            ww13.C13Pdo = ww13.Dr.Item("C13PDO")
            ww13.C13Ct1 = ww13.Dr.Item("C13Ct1")
            ww13.C13Ct2 = ww13.Dr.Item("C13Ct2")
            ww13.C13Ct3 = ww13.Dr.Item("C13Ct3")
            ww13.C13Ct4 = ww13.Dr.Item("C13Ct4")
            ww13.C13Ct5 = ww13.Dr.Item("C13Ct5")
            ww13.C13Ct6 = ww13.Dr.Item("C13Ct6")
            ww13.C13Ct7 = ww13.Dr.Item("C13Ct7")
            ww13.C13DoH = ww13.Dr.Item("C13DoH")
            ww13.C13Mon = ww13.Dr.Item("C13Mon")
            ww13.C13MonD = ww13.Dr.Item("C13MonD")

            ' A null C1tCia means the detail row has no matching total row, so a zeroed row is
            ' inserted before adding to it (once: the other side, D or H, of the same account in
            ' this voucher finds the row the first one inserted).
            If IsDBNull(ww13.Dr.Item("C1tCia")) Then
                C1TCia = ww13.C13Cia
                C1TEjr = ww13.C13Ejr
                C1TCt1 = ww13.C13Ct1
                C1TCt2 = ww13.C13Ct2
                C1TCt3 = ww13.C13Ct3
                C1TCt4 = ww13.C13Ct4
                C1TCt5 = ww13.C13Ct5
                C1TCt6 = ww13.C13Ct6
                C1TCt7 = ww13.C13Ct7
                ' C1TCtaL is derived from the segments before LeeReg, since LeeReg searches by
                ' linear account and not by segments.
                C1TCtaL = " "
                C1TPdo = ww13.C13Pdo
                C1TNRO = 0
                C1TDeb = 0
                C1THab = 0
                C1TSal = 0
                C1TDebD = 0
                C1THabD = 0
                C1TSalD = 0

                CreaCtaLineal()
                LeeReg()
                If Not Existe Then GrabaReg()
            End If

            strTabla = tCon11t
            strValores = ""
            If ww13.C13DoH = "D" Then
                strValores = strValores & "C1TDeb = (C1TDeb+" & ww13.C13Mon & "); C1TDebD = (C1TDebD+" & ww13.C13MonD & "); "
            Else
                strValores = strValores & "C1THab = (C1THab+" & ww13.C13Mon & "); C1THabD = (C1THabD+" & ww13.C13MonD & "); "
            End If

            strValores = strValores & "C1tSal = (C1tDeb - C1tHab); C1tSalD = (C1tDebD - C1tHabD)"

            ' The row is matched on every segment, not on the linear account, and ModificarComun
            ' converts the separators and decimal commas before the update.
            strFiltro = "C1TCia=" & ww13.C13Cia & " and C1TEjr=" & ww13.C13Ejr & " and C1TPdo=" & ww13.C13Pdo &
                " and C1TCt1=" & ww13.C13Ct1 & " and C1TCt2=" & ww13.C13Ct2 & " and C1TCt3=" & ww13.C13Ct3 &
                " and C1TCt4=" & ww13.C13Ct4 & " and C1TCt5=" & ww13.C13Ct5 & " and C1TCt6=" & ww13.C13Ct6 &
                " and C1TCt7=" & ww13.C13Ct7

            ModificarComun()
        Next

    End Sub

    ''' <summary>
    ''' Fills C1TCtaL from the segments through the shared ConDTMem.wCon03a, loading it first if
    ''' absent. The segments written here replace whatever that shared object held, and C03CtaL is
    ''' read only after CreaCta_Lineal_Editada runs.
    ''' </summary>
    Private Sub CreaCtaLineal()
        If ConDTMem.wCon03a Is Nothing Then
            ConDTMem.CargarCon03()
        End If

        ConDTMem.wCon03a.C03Ct1 = C1TCt1
        ConDTMem.wCon03a.C03Ct2 = C1TCt2
        ConDTMem.wCon03a.C03Ct3 = C1TCt3
        ConDTMem.wCon03a.C03Ct4 = C1TCt4
        ConDTMem.wCon03a.C03Ct5 = C1TCt5
        ConDTMem.wCon03a.C03Ct6 = C1TCt6
        ConDTMem.wCon03a.C03Ct7 = C1TCt7
        ConDTMem.wCon03a.CreaCta_Lineal_Editada()
        C1TCtaL = ConDTMem.wCon03a.C03CtaL
    End Sub

End Class
