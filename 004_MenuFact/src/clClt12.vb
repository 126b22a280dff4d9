' Reads, writes and deletes collection rows of the Clt12 table through Conex, holding one row at a
' time in the public C12 fields and the last result set in Dt12a. Read methods fill strTabla,
' strCampos, strFiltro and strOrden, run the query, then copy a row into the fields through
' CargarRegistro. Writes build strValores from those same fields. Inserting or deleting a row also
' touches related data: the linked Clt15 row is flagged or removed, and clClt11 is asked to
' refresh the installment given by C12IdeR and C12Seq. Every method shares the string fields and
' Dt12a, so each call overwrites what the previous one left there.
Imports SaguFact

Public Class ClClt12
    Public ww11a As clClt11 = Nothing
    Public ww15a As clClt15a = Nothing
    Public strTabla As String
    Public strCampos As String
    Public strValores As String
    Public strFiltro As String
    Public strOrden As String
    Public strLibre As String
    ''' <summary>
    ''' Holds the last result set of any read; LeeReg leaves all matching rows here so
    ''' Buscar_Cobranza_En_Dt can search them later without another query.
    ''' </summary>
    Public Dt12a As DataTable = Nothing
    ''' <summary>
    ''' Set by each read method and True only when a row was found.
    ''' </summary>
    Public Existe As Boolean = False
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    ''' <summary>
    ''' When True, LeeReg leaves out the C12Seq condition and picks the requested installment from
    ''' the returned rows itself.
    ''' </summary>
    Public TodasLasCuotas As Boolean = False
    Public TxtError As String = ""
    Private PrgTitulo As String = "clClt12: Cobranza"
    ''' <summary>
    ''' Date bounds compared as text against C12Femi; LeeReg uses each only when it is exactly 10
    ''' characters long, while ResumenDeCobranza always uses both.
    ''' </summary>
    Public wFehDes As String = ""
    Public wFehHas As String = ""
    Private Dr As DataRow
    Private Wr() As DataRow ' Usada para buscar in memoria
    Public C12IdeR, C12Seq, C12IdeR1, C12Clt, C12Cia, C12Cod, C12Age, C12Que, C12Fac, C12Trn, C12Trn1, C12Trn2, C12Trn3,
    C12Div, C12Qud, C12Doc, C12Rlc, C12Ven, C12Cob2, C12Bco, C12Cta, C12Chq, C12Cpb, C12Cpb1, C12Cpb2,
    I05COR, CanReg As Integer
    Public C12Caja As String = ""
    Public C12Femi As String = ""
    Public C12Feh2 As String = ""
    Public C12Mon, C12Mon1, C12Mon2, C12MonD, C12Tasa, C12Mon1D As Decimal
    Public C12ClaN As String = ""
    Public C12FMod As String = ""
    Public C12Hora As String = ""
    Public C01Nam As String = ""
    Public I05Nom As String = ""
    '================================================================================
    Private tClt01 As String = "Clt01 "
    Private tClt12 As String = "Clt12 "
    Private tClt15 As String = "Clt15 "
    Private tInv05 As String = "Inv05Trn "
    '================================================================================
    Public Sub New()
        ' When the engine setting is "3", each table name is prefixed with the trimmed P01LInvD
        ' value and a dot.
        If Conex.parCualMotor = "3" Then
            tClt01 = SegSagu.Wp01a.P01LInvD.Trim() & "." & tClt01
            tClt12 = SegSagu.Wp01a.P01LInvD.Trim() & "." & tClt12
            tClt15 = SegSagu.Wp01a.P01LInvD.Trim() & "." & tClt15
            tInv05 = SegSagu.Wp01a.P01LInvD.Trim() & "." & tInv05
        End If
        '================================================================================
        strCampos = "*" : strFiltro = "" : strValores = "" : strOrden = ""
    End Sub
    Public Sub LeeReg()
        ' C12Cod and C12Clt mirror each other: if either is zero it takes the other's value, so
        ' callers may set just one.
        If C12Cod = 0 Then C12Cod = C12Clt
        If C12Clt = 0 Then C12Clt = C12Cod
        Existe = False
        ' Left joins add the client name and the transaction name; a row with no match still comes
        ' back, with null names that CargarRegistro turns into a blank.
        strTabla = tClt12 & "a Left Join " & tClt01 & "n on C01Cod = a.C12Clt Left Join " & tInv05 & "t on I05Trn = a.C12Trn "
        ' C12QFac and C12CpbU are extra result columns for the caller; CargarRegistro does not
        ' copy them into fields.
        strCampos = "a.*, RTrim(C01Nam) as C01Nam, RTrim(I05Nom) as I05Nom, " &
                    "Concat(Digits(C12Que), Concat('-', Digits(C12Fac))) as C12QFac, " &
                    "Concat(Digits(C12Cpb1), Concat('-', Digits(C12Cpb2))) as C12CpbU "
        ' Key precedence: a positive C12IdeR1 alone selects the row; otherwise a positive C12IdeR;
        ' otherwise the company plus each positive filter field. The C12Seq condition is appended
        ' only in the last two cases.
        If C12IdeR1 > 0 Then
            strFiltro = "C12IdeR1 = " & C12IdeR1
        Else
            If C12IdeR > 0 Then
                strFiltro = "C12IdeR = " & C12IdeR
            Else
                strFiltro = "C12Cia = " & C12Cia
                If C12Clt > 0 Then strFiltro += " and C12Clt = " & C12Clt
                If C12Age > 0 Then strFiltro += " and C12Age = " & C12Age
                If C12Que > 0 Then strFiltro += " and C12Que = " & C12Que
                If C12Fac > 0 Then strFiltro += " and C12Fac = " & C12Fac
                If C12Trn > 0 Then strFiltro += " and C12Trn = " & C12Trn
                If C12Doc > 0 Then strFiltro += " and C12Doc = " & C12Doc
                If C12Chq > 0 Then strFiltro += " and C12Chq = " & C12Chq
                If wFehDes.Length = 10 Then strFiltro += " and C12Femi >= '" & Replace(wFehDes, "'", "''") & "'"
                If wFehHas.Length = 10 Then strFiltro += " and C12Femi <= '" & Replace(wFehHas, "'", "''") & "'"
            End If
            If Me.TodasLasCuotas = False Then
                strFiltro += " and C12Seq = " & C12Seq
            End If
        End If
        strOrden = "Order by C12Cia, C12Age, C12Que, C12Fac, C12Seq, C12Femi, C12Trn"
        Dt12a = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt12a.Rows.Count > 0 Then
            Me.Existe = True
            If Me.TodasLasCuotas = False Then
                CargarRegistro(Dt12a.Rows(0))
            Else
                ' A single row is loaded even if its C12Seq differs from the requested one.
                If Dt12a.Rows.Count < 2 Then
                    CargarRegistro(Dt12a.Rows(0))
                Else
                    ' Of several rows only the requested installment counts as found.
                    Me.Existe = False
                    For J As Integer = 0 To Dt12a.Rows.Count - 1
                        If Dt12a.Rows(J)("C12Seq") = C12Seq Then
                            Me.Existe = True
                            CargarRegistro(Dt12a.Rows(J))
                            Exit For
                        End If
                    Next
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Reads Clt12 alone, without the joins, so C01Nam and I05Nom come back blank from
    ''' CargarRegistro.
    ''' </summary>
    Public Sub Lee_Solo_Uno(pIdeF As Integer, pIdeC As Integer)
        strTabla = tClt12
        strCampos = "* "
        strFiltro = "C12IdeR = " & pIdeF
        ' The second key is added only when pIdeC is positive.
        If pIdeC > 0 Then
            strFiltro += " and C12IdeR1 = " & pIdeC
        End If
        strOrden = ""
        Existe = False
        Dt12a = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt12a.Rows.Count > 0 Then
            Existe = True
            CargarRegistro(Dt12a.Rows(0))
        End If
    End Sub
    ''' <summary>
    ''' Builds a per-transaction summary for the company in FacDTMem.ww01a over wFehDes to wFehHas,
    ''' which must both be set before the call; a zero pAge or pClt means no filter on it.
    ''' </summary>
    Public Sub ResumenDeCobranza(pAge As Integer, pClt As Integer)
        C12Cia = FacDTMem.ww01a.I01Cia
        strFiltro = "C12Cia = " & C12Cia
        If pAge > 0 Then strFiltro += " and C12Age = " & pAge
        If pClt > 0 Then strFiltro += " and C12Clt = " & pClt
        strFiltro += " and C12Femi >= '" & Replace(wFehDes, "'", "''") & "' and C12Femi <= '" & Replace(wFehHas, "'", "''") & "'"
        ' The first half sums rows with I05Cor 11 to 15 into the payment columns, the second sums
        ' I05Cor 16 and up into the adjustment columns, each zeroing the other pair. Amounts are
        ' negated, so a C12Mon of -500 shows as 500. Rows with no Inv05 match or I05Cor below 11
        ' fall in neither half.
        strLibre = "Select C12Cia, C12Trn, RTrim(I05Nom) As I05Nom, ' ' As I05Abr, I05Cor, 
                                   Sum(C12Mon * -1) As C12MonBs, Sum(C12MonD * -1) As C12MonUs, 0.0 As C12AjuBs, 0.0 As C12AjuUs From " & tClt12 & "a Left Join " & tInv05 & "b on b.I05Trn = a.C12Trn where " & strFiltro &
                                   " and I05Cor >= 11 and I05Cor <= 15 Group by  C12Cia, C12Trn, I05Nom, I05Cor Union Select C12Cia, C12Trn, RTrim(I05Nom) As I05Nom, ' ' As I05Abr, I05Cor, 
                                    0.0 As C12MonBs, 0.0 As C12MonUs, Sum(C12Mon * -1) As C12AjuBs, Sum(C12MonD * -1) As C12AjuUs From " & tClt12 & "a Left Join " & tInv05 & "b on b.I05Trn = a.C12Trn where " & strFiltro &
                                   " and I05Cor >= 16 Group by  C12Cia, C12Trn, I05Nom, I05Cor Order by I05Cor, C12Trn"
        Dt12a = Conex.LeerLibre(strLibre)
        ' I05Abr comes back as a blank placeholder and is filled here with a label per I05Cor;
        ' codes from 16 up are labelled Ajustes.
        For Each dr In Me.Dt12a.Rows
            I05COR = dr("I05COR")
            Select Case I05COR
                Case 11 : dr("I05Abr") = "Efectivo"
                Case 12 : dr("I05Abr") = "Cheque"
                Case 13 : dr("I05Abr") = "Tar/Dbt."
                Case 14 : dr("I05Abr") = "Tar/Crd."
                Case 15 : dr("I05Abr") = "Deposito"
                Case Else : dr("I05Abr") = "Ajustes"
            End Select
        Next
        ' Commits the label edits so the table carries no pending changes.
        Me.Dt12a.AcceptChanges()
    End Sub
    ''' <summary>
    ''' Totals every collection row of one installment (pIde, pSeq) into the amount fields and
    ''' counts them into CanReg; C12Femi becomes the latest date.
    ''' </summary>
    Public Sub Buscar_Total_Cobrado(pIde As Integer, pSeq As Integer)
        '=================================================================================
        Me.C12IdeR = pIde
        Me.C12Seq = pSeq
        Me.CanReg = 0
        Me.Existe = False
        strLibre = "Select Count(*) as CanReg, 
                    Sum(C12Mon) as C12Mon, 
                    Sum(C12Mon1) as C12Mon1, 
                    Sum(C12Mon2) as C12Mon2, 
                    Sum(C12MonD) as C12MonD, 
                    Max(C12Femi) as C12Femi
                    From " & Me.tClt12 & " Where C12IdeR = " & pIde & " and C12Seq = " & pSeq
        '=================================================================================
        Me.Dt12a = Conex.LeerLibre(strLibre)
        ' An aggregate query returns one row even with no matches, with null sums; CanReg is
        ' checked before the sums are read so those nulls are never converted.
        If Dt12a.Rows.Count > 0 Then
            Try
                Me.CanReg = Dt12a.Rows(0)("CanReg")
            Catch ex As Exception
                Me.CanReg = 0
            End Try
            If Me.CanReg > 0 Then
                Me.Existe = True
                Me.C12Mon = Dt12a.Rows(0)("C12Mon")
                Me.C12Mon1 = Dt12a.Rows(0)("C12Mon1")
                Me.C12Mon2 = Dt12a.Rows(0)("C12Mon2")
                ' C12Mon1D is the C12Mon1 total converted row by row at each row's own rate.
                Me.C12Mon1D = 0
                Me.C12MonD = Dt12a.Rows(0)("C12MonD")
                Me.C12Femi = Dt12a.Rows(0)("C12Femi")
                '================================================================================
                If Me.C12Mon1 <> 0 Then
                    ' Only rows with both C12Mon1 and C12Tasa non-zero are read, so the division
                    ' below never meets a zero rate. This second query replaces Dt12a.
                    strLibre = "Select C12Mon1, C12Tasa From " & Me.tClt12 & " Where C12IdeR = " & pIde & " and C12Seq = " & pSeq & " And C12Mon1 <> 0 and C12Tasa <> 0"
                    Me.Dt12a = Conex.LeerLibre(strLibre)
                    If Dt12a.Rows.Count > 0 Then
                        For Each dr In Dt12a.Rows
                            Dim MonD, TasD As Decimal
                            MonD = dr("C12Mon1")
                            TasD = dr("C12Tasa")
                            Me.C12Mon1D += MonD / TasD
                            ' The sum is rounded to 5 places after each addition: 100 / 4 gives
                            ' 25, then 50 / 3 adds 16.666666..., giving 41.66667.
                            Me.C12Mon1D = Math.Round(Me.C12Mon1D, 5)
                        Next
                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Copies one Clt12 row into the fields; each Clt12 column read here must be present and
    ''' non-null, or the conversion throws.
    ''' </summary>
    Public Sub CargarRegistro(ByRef wr As DataRow)
        C12IdeR = wr("C12IdeR")
        C12Seq = wr("C12Seq")
        C12IdeR1 = wr("C12IdeR1")
        C12Clt = wr("C12Clt")
        C12Cia = wr("C12Cia")
        C12Cod = wr("C12Cod")
        C12Age = wr("C12Age")
        C12Que = wr("C12Que")
        C12Fac = wr("C12Fac")
        C12Trn = wr("C12Trn")
        C12Trn1 = wr("C12Trn1")
        C12Trn2 = wr("C12Trn2")
        C12Trn3 = wr("C12Trn3")
        C12Div = wr("C12Div")
        C12Qud = wr("C12Qud")
        C12Doc = wr("C12Doc")
        C12Rlc = wr("C12Rlc")
        C12Ven = wr("C12Ven")
        C12Cob2 = wr("C12Cob2")
        C12Caja = wr("C12Caja")
        C12Femi = wr("C12Femi")
        C12Bco = wr("C12Bco")
        C12Cta = wr("C12Cta")
        C12Chq = wr("C12Chq")
        C12Feh2 = wr("C12Feh2")
        C12Mon = wr("C12Mon")
        C12Mon1 = wr("C12Mon1")
        C12Mon2 = wr("C12Mon2")
        C12MonD = wr("C12MonD")
        C12Tasa = wr("C12Tasa")
        C12Cpb = wr("C12Cpb")
        C12Cpb1 = wr("C12Cpb1")
        C12Cpb2 = wr("C12Cpb2")
        '--------------------------------------------
        C12ClaN = wr("C12ClaN")
        C12FMod = wr("C12FMod")
        C12Hora = wr("C12Hora")
        '--------------------------------------------
        Try
            ' The name columns exist only in LeeReg's joined result and are null when a join found
            ' nothing; either case lands in the Catch and leaves a single space.
            C01Nam = wr("C01Nam")
        Catch ex As Exception
            C01Nam = " "
        End Try
        Try
            I05Nom = wr("I05Nom")
        Catch ex As Exception
            I05Nom = " "
        End Try
    End Sub
    ''' <summary>
    ''' Inserts the current fields as a new Clt12 row. Pon_Auditoria must run before strValores is
    ''' built so the audit fields are included.
    ''' </summary>
    Public Sub GrabaReg()
        strTabla = tClt12
        Pon_Auditoria()
        strCampos = "(C12IdeR, C12Seq, C12IdeR1, C12Clt, C12Cia, C12Cod, C12Age, C12Que, C12Fac, C12Trn, C12Trn1, C12Trn2, C12Trn3, C12Div, C12Qud, C12Doc, C12Rlc, C12Ven, C12Cob2, C12Caja, C12Femi, C12Bco, C12Cta, C12Chq, C12Feh2, C12Mon, C12Mon1, C12Mon2, C12MonD, C12Tasa, C12Cpb, C12Cpb1, C12Cpb2, C12ClaN, C12FMod, C12Hora)"
        ' Values are separated by "; " and passed through Separadores before the write; text
        ' values have single quotes doubled.
        strValores = "(" &
                C12IdeR & "; " & C12Seq & "; " & C12IdeR1 & "; " & C12Clt & "; " & C12Cia & "; " & C12Cod & "; " & C12Age & "; " & C12Que & "; " & C12Fac & "; " &
                C12Trn & "; " & C12Trn1 & "; " & C12Trn2 & "; " & C12Trn3 & "; " & C12Div & "; " & C12Qud & "; " & C12Doc & "; " & C12Rlc & "; " & C12Ven & "; " &
                C12Cob2 & "; '" & Replace(C12Caja, "'", "''") & "'; '" & Replace(C12Femi, "'", "''") & "'; " & C12Bco & "; " & C12Cta & "; " & C12Chq & "; '" & Replace(C12Feh2, "'", "''") & "'; " &
                C12Mon & "; " & C12Mon1 & "; " & C12Mon2 & "; " & C12MonD & "; " & C12Tasa & "; " & C12Cpb & "; " &
                C12Cpb1 & "; " & C12Cpb2 & "; '" & Replace(C12ClaN, "'", "''") & "'; '" & Replace(C12FMod, "'", "''") & "'; '" & Replace(C12Hora, "'", "''") & "')"
        '---------------------------------------------
        strValores = Separadores(strValores)
        '---------------------------------------------
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
        ' Only after a successful insert, the installment in clClt11 is refreshed and the matching
        ' Clt15 row gets C15Flg = 1. Actualizar_Clt15 overwrites strTabla, strValores and
        ' strFiltro.
        If IOerror = False Then
            Me.Actualizar_Clt11(C12IdeR, C12Seq)
            Me.Actualizar_Clt15(C12IdeR, C12IdeR1)
        End If
    End Sub
    ''' <summary>
    ''' Runs an update with whatever strTabla, strValores and strFiltro the caller left; IOerror
    ''' reports the outcome.
    ''' </summary>
    Public Sub ModificarInterno()
        IOerror = False
        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub
    ''' <summary>
    ''' Transaction 392 takes the compensation path, which deletes two rows; any other transaction
    ''' deletes only the current one.
    ''' </summary>
    Public Sub EliminarReg()
        '------------------------------------------------------
        ' Las Compensaciones se hacen por Nota de Credito, la funcion eliminar en los casos de
        ' Cobros a Varios Estados de Cuentas, busca la Compensacion segun los datos del ultimo 
        ' Registro Clt15 que crea los Clt12 por cada estado de cuenta a compensar.
        '------------------------------------------------------
        If Me.C12Trn = 392 Then  ' ----> Compensacion
            Elimina_Compensacion()
            Exit Sub
        End If
        '------------------------------------------------------
        Elimina_Clt12(Me.C12IdeR, Me.C12IdeR1, Me.C12Seq)
    End Sub
    Public Sub Elimina_Compensacion()
        ' The partner row is found by swapping roles: its C12Que equals this row's C12Qud and its
        ' C12Fac this row's C12Doc, with the same company, code, agency, transaction and date. The
        ' lookup runs before the first delete.
        strLibre = "Select * from " & Me.tClt12 & "Where C12Cia=" & C12Cia & " And C12Cod=" & C12Cod & " And C12Age=" & C12Age &
                   " And C12Trn=" & C12Trn & " And C12Femi='" & Replace(C12Femi, "'", "''") & "'  And C12Que=" & Me.C12Qud &
                   " And C12Fac=" & Me.C12Doc
        Dim wDt12a As DataTable = Conex.LeerLibre(strLibre)
        Elimina_Clt12(Me.C12IdeR, Me.C12IdeR1, Me.C12Seq)
        If wDt12a.Rows.Count > 0 Then
            ' CargarRegistro replaces the current fields, so afterwards the object holds the
            ' partner row; only the first match is removed.
            CargarRegistro(wDt12a.Rows(0))
            Elimina_Clt12(Me.C12IdeR, Me.C12IdeR1, Me.C12Seq)
        End If
    End Sub

    ''' <summary>
    ''' Removes the linked Clt15 row first, then the Clt12 rows, then on success refreshes
    ''' installment PSeq in clClt11. When the condition below is false, every row with that C12IdeR
    ''' is deleted.
    ''' </summary>
    Public Sub Elimina_Clt12(PIdeR As Integer, PIdeR1 As Integer, PSeq As Integer)
        '======================================================================
        Elimina_Clt15(PIdeR, PIdeR1)
        '======================================================================
        strTabla = tClt12
        strFiltro = "C12IdeR = " & PIdeR
        ' The condition reads the current C12IdeR1 field while the value comes
        ' from PIdeR1.
        If Me.C12IdeR1 > 0 Then
            strFiltro += " and C12IdeR1 = " & PIdeR1
        End If
        IOerror = False
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
        If IOerror = False Then
            Me.Actualizar_Clt11(PIdeR, PSeq)
        End If
    End Sub
    ''' <summary>
    ''' Deletes the Clt15 row keyed by both ids through a new clClt15a, which replaces ww15a.
    ''' </summary>
    Private Sub Elimina_Clt15(PIdeR As Integer, PIdeR1 As Integer)
        ww15a = New clClt15a
        ww15a.C15IdeR = PIdeR
        ww15a.C15IdeR1 = PIdeR1
        ww15a.Eliminar_Reg()
    End Sub
    ''' <summary>
    ''' Copies a Clt15 record into the fields and inserts it as Clt12 through GrabaReg; C12Clt and
    ''' C12Cod both take C15Cod, and C12Mon2 is always zero.
    ''' </summary>
    Public Sub Pasa_Clt15_Clt12(ByRef pww15a As clClt15a)
        ww15a = pww15a
        C12IdeR = ww15a.C15IdeR
        C12Seq = ww15a.C15Seq
        C12IdeR1 = ww15a.C15IdeR1
        C12Clt = ww15a.C15Cod
        C12Cia = ww15a.C15Cia
        C12Cod = ww15a.C15Cod
        C12Age = ww15a.C15Age
        C12Que = ww15a.C15Que
        C12Fac = ww15a.C15Fac
        C12Trn = ww15a.C15Trn
        C12Trn1 = ww15a.C15Trn1
        C12Trn2 = ww15a.C15Trn2
        C12Trn3 = ww15a.C15Trn3
        C12Div = ww15a.C15Div
        C12Qud = ww15a.C15Qud
        C12Doc = ww15a.C15Doc
        C12Rlc = ww15a.C15Rlc
        C12Ven = ww15a.C15Ven
        C12Cob2 = ww15a.C15Cob2
        C12Caja = ww15a.C15Caja
        C12Femi = ww15a.C15Femi
        C12Bco = ww15a.C15Bco
        C12Cta = ww15a.C15Cta
        C12Chq = ww15a.C15Chq
        C12Feh2 = ww15a.C15Feh2
        C12Mon = ww15a.C15Mon
        C12Mon1 = ww15a.C15Mon1
        C12Mon2 = 0
        C12MonD = ww15a.C15MonD
        C12Tasa = ww15a.C15Tasa
        C12Cpb = 0 : C12Cpb1 = 0 : C12Cpb2 = 0
        ' For transactions 391 and 392 the voucher fields are built from the transaction: 392
        ' gives C12Cpb 9900392, C12Cpb1 99 and C12Cpb2 392; other transactions keep zeros.
        If C12Trn >= 391 And C12Trn <= 392 Then
            C12Cpb = 9900000 + C12Trn
            C12Cpb1 = 99
            C12Cpb2 = C12Trn
        End If
        GrabaReg()
    End Sub
    ''' <summary>
    ''' Delegates the installment refresh to a new clClt11, which replaces ww11a.
    ''' </summary>
    Public Sub Actualizar_Clt11(pIde As Integer, pSeq As Integer)
        ww11a = New clClt11
        ww11a.Actualiza_Clt11_Con_Cobranza(pIde, pSeq)
    End Sub
    Public Sub Actualizar_Clt15(pIde As Integer, pIde1 As Integer)
        ' The whole update statement is carried in strTabla, with values and filter left empty,
        ' and then sent through ModificarInterno.
        strTabla = "Update " & tClt15 & "Set C15Flg=1 Where C15IdeR = " & pIde & " And C15IdeR1 = " & pIde1
        strValores = ""
        strFiltro = ""
        Me.ModificarInterno()
    End Sub

    ''' <summary>
    ''' Searches the rows already in Dt12a without querying, so a prior read must have filled Dt12a;
    ''' both ids must match.
    ''' </summary>
    Public Sub Buscar_Cobranza_En_Dt(pIdeR As Integer, pIdeC As Integer)
        Me.Existe = False
        ' TxtError is preset to the not-found message and cleared only on a hit.
        TxtError = "(clClt12) El Registro NO esta en la Tabla de Datos en Memoria. ID1: " &
            pIdeR.ToString() & ", ID2: " & pIdeC.ToString()
        If Me.Dt12a.Rows.Count < 1 Then Exit Sub
        strFiltro = "C12IdeR = " & pIdeR & " and C12IdeR1 = " & pIdeC
        Me.Wr = Me.Dt12a.Select(Me.strFiltro)
        If Me.Wr.Count > 0 Then
            Me.Existe = True
            Me.TxtError = ""
            CargarRegistro(Me.Wr(0))
        End If
    End Sub
    ''' <summary>
    ''' Stamps the user name cut to 20 characters, the date from FacDTMem.ww00a.I00Hoy, and the time
    ''' as HH.mm.ss, e.g. 14.05.09.
    ''' </summary>
    Private Sub Pon_Auditoria()
        C12ClaN = SegSagu.Wp03a.P03aNombre.Trim
        If C12ClaN.Length > 20 Then C12ClaN = C12ClaN.Substring(0, 20)
        C12FMod = FacDTMem.ww00a.I00Hoy
        C12Hora = Date.Now.ToString("HH.mm.ss")
    End Sub
End Class
