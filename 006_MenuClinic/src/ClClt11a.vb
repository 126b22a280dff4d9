' Reads, writes and reports on receivable documents in the Clt11a table for the session's company.
' One document's columns are kept in public fields, and query results go to the shared Dt11a
' table. Reads build SQL text from the public filter fields or from dedicated statements and send
' it through Conex; when a row exists, CargarRegistro copies it into the fields, and the
' UbicarEnDt methods later search the same Dt11a in memory. Writes go from the fields through
' GrabaReg or ModificarReg, or as free-form UPDATE statements passed through ModificarInterno.
' GenerarFactura1 creates invoices from unlinked Ges22Mon amounts and marks those amounts and
' their Ges19Cus services, and EliminaFacturaQuitaMarcas clears those marks. Balance methods
' combine invoice sums from Clt11a with payment sums from Clt12a over the wFehDes to wFehHas
' range.
Imports SaguComun

Public Class ClClt11a

#Region "Variables de la Base de Datos"
#Region "Tablas Usadas"
    ''' <summary>
    ''' Each table name ends in a space so an alias can be appended directly, as in "Clt11a " &amp;
    ''' "a" giving "Clt11a a"; tGes11c is joined twice under different aliases, once for the C11Cus
    ''' name and once for the C11Clt name.
    ''' </summary>
    Private tClt11a As String = "Clt11a "
    Private tClt11b As String = "Clt11b "
    Private tClt12a As String = "Clt12a "
    Private tInv05t As String = "Inv05t "
    Private tGes11c As String = "Ges11 "
    Private tCon17d As String = "Con17Det "
#End Region
    Public strTabla As String
    Public strCampos As String
    Public strValores As String
    ''' <summary>
    ''' LeeReg builds its own filter and order only when these are empty, and no method but the
    ''' constructor resets them, so a later LeeReg reuses whatever text the previous call left here.
    ''' </summary>
    Public strFiltro As String
    Public strOrden As String
    Public StrLibre As String
    Public strBalance As String = ""
    ''' <summary>
    ''' Shared result table: every read replaces it, including Lee_CanFa1's one-row count, and
    ''' UbicarEnDtIde, UbicarEnDtFacturas and Edita_La_Fecha_Emi work on whatever it last held.
    ''' </summary>
    Public Dt11a As DataTable = Nothing

    'Variables para Manejar los Errores
    Public Existe As Boolean = False
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    Public TxtError As String = ""

    'Variables para la Pantalla Grid de Totales
    Public PrgTitulo As String _
        = " ClClt11 - Documento de CxC "

    ''' <summary>
    ''' Scratch values for the in-memory searches; wr receives the rows matched by Dt11a.Select.
    ''' </summary>
    Public wFilt As String
    Public wr() As DataRow
    Public dr As DataRow
    ''' <summary>
    ''' Date range as text; LeeReg and EstadoDeCuenta_Por_Servicio apply a bound only when its text
    ''' is exactly ten characters long, while the balance methods insert both values into their SQL
    ''' as they are.
    ''' </summary>
    Public wFehDes As String = ""
    Public wFehHas As String = ""
    ''' <summary>
    ''' Counts successful GrabaReg inserts over the object's life; nothing in this class resets it.
    ''' </summary>
    Public CanGrabados As Integer = 0

    'Para hacer el control de Debitos y/o Creditos Con 
    Public LeeSoloPendientes As Boolean = False
    ''' <summary>
    ''' Sum of C11Mov over all documents matched by UbicarEnDtFacturas.
    ''' </summary>
    Public SavC11Mov As Decimal = 0
    ''' <summary>
    ''' Number of documents sharing one invoice number, set by Lee_CanFa1.
    ''' </summary>
    Public CanFa1 As Integer = 0

    'Definición de los Campos de la Tabla
    Public C11Ide As Integer = 0
    Public C11Cia As Integer = 0
    Public C11Cus As Integer = 0
    Public C11Clt As Integer = 0
    Public C11Age As Integer = 0
    Public C11Fac As Integer = 0
    Public C11Trn As Integer = 0
    Public C11Doc As Integer = 0
    ''' <summary>
    ''' The date default is taken from G00Hoy when the object is created, not when it is saved.
    ''' </summary>
    Public C11Feh As String = ClinDTMem.wg00.G00Hoy
    Public C11Bru As Decimal = 0
    Public C11IVA As Decimal = 0
    Public C11Net As Decimal = 0
    Public C11Mov As Decimal = 0 'Movimientos (Facturas o Pagos)
    Public C11Sal As Decimal = 0
    Public C11IVAp As Decimal = 0
    Public C11UPag As String = " "
    Public C11Cpb As Integer = 0
    Public C11User As String = " "
    Public C11FMod As String = " "
    Public C11Tex As String = " "
    Public C11FehE As String = " " 'Campo de pantalla para manejar la busqueda del usuario
    Public G11NamCus As String = " "
    Public G11NamClt As String = " "
    Public I05Nom As String = " "
    Public I05Abr As String = " "
    Public I05Que As Integer = 0

    'Variable de trabajo para usar durante la generacion de facturas
    Private wg22a As ClGes22 = Nothing
    ''' <summary>
    ''' G22Cod and G22Pag of the document being assembled by GenerarFactura1; a change in either
    ''' closes that document.
    ''' </summary>
    Private SavCus As Integer
    Private SavPag As Integer
    Private SavTrn As Integer = 201 'Trn de Facturas de Cuentas por Cobrar

#End Region
    ''' <summary>
    ''' Starts with the session company and empty query parts, so the first LeeReg builds its filter
    ''' and order from the fields.
    ''' </summary>
    Public Sub New()
        C11Cia = ClinDTMem.wg01.G01CIA
        strTabla = ""
        strCampos = ""
        strFiltro = ""
        strOrden = ""
    End Sub
    ''' <summary>
    ''' Reads documents together with their memo from Clt11b, the transaction names from Inv05t and
    ''' the two names from Ges11, then loads the first row into the fields. A positive C11Ide
    ''' selects that document alone and ignores every other field. Otherwise the filter always
    ''' includes the company, and C11Age, C11Clt, C11Cus, C11Fac and C11Trn each narrow it only when
    ''' positive.
    ''' </summary>
    Public Sub LeeReg()
        Existe = False
        strTabla = tClt11a & "a Left Join " & tClt11b & "b on b.C11Ide = " _
        & "a.C11Ide Left Join " & tInv05t & "t on t.I05Trn = a.C11Trn Left Join " _
        & tGes11c & "f on f.G11Cod = a.C11Cus Left Join " _
        & tGes11c & "g on g.G11Cod = a.C11Clt "
        strCampos = "a.*, (Rtrim(t.I05Nom)) as I05Nom, (Rtrim(t.I05Abr)) as " _
        & "I05Abr, t.I05Que, (Rtrim(f.G11Nam) + ' ' + Rtrim(f.G11Ape)) as " _
        & "G11NamCus, (Rtrim(g.G11Nam) + ' ' + Rtrim(g.G11Ape)) as G11NamClt, " _
        & "' ' as C11FehE, (Rtrim(b.C11Tex)) as C11Tex "
        If strFiltro.Length < 1 Then
            If C11Ide > 0 Then
                strFiltro = "a.C11Ide = " & C11Ide
            Else
                strFiltro = "a.C11CIA = " & C11Cia
                If C11Age > 0 Then
                    strFiltro &= " and a.C11AGE = " & C11Age
                End If
                If C11Clt > 0 Then
                    strFiltro &= " and a.C11Clt = " & C11Clt
                End If
                If C11Cus > 0 Then
                    strFiltro &= " and a.C11Cus = " & C11Cus
                End If
                If C11Fac > 0 Then
                    strFiltro &= " and a.C11Fac = " & C11Fac
                End If
                If C11Trn > 0 Then strFiltro &= " and a.C11Trn = " & C11Trn
                ' Pending mode keeps documents with a nonzero stored balance and applies only the
                ' upper date bound, so an open document older than wFehDes still appears.
                If LeeSoloPendientes Then
                    strFiltro &= " and a.C11Sal <> 0 "
                    If wFehHas.Length = 10 Then
                        strFiltro &= " and a.C11Feh <= '" & TextoSql(wFehHas) & "'"
                    End If
                Else
                    If wFehDes.Length = 10 Then
                        strFiltro &= " and a.C11Feh >= '" & TextoSql(wFehDes) & "'"
                    End If
                    If wFehHas.Length = 10 Then
                        strFiltro &= " and a.C11Feh <= '" & TextoSql(wFehHas) & "'"
                    End If
                End If
            End If
        End If
        If strOrden.Length < 1 Then
            strOrden = "Order by a.C11Cia, a.C11Age, a.C11Clt, a.C11Cus, a.C11Fac"
        End If
        ' Dt11a keeps every matching row for later UbicarEnDt searches, even though only the first
        ' row is loaded into the fields.
        Dt11a = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt11a.Rows.Count > 0 Then
            Existe = True
            CargarRegistro(Dt11a.Rows(0))
        End If
    End Sub
    ''' <summary>
    ''' Lists the company's documents dated up to pFeh that have no voucher yet (C11Cpb = 0),
    ''' ordered by transaction and date; it fills Dt11a and Existe but loads no fields.
    ''' Coloca_Comprobante_En_Clt11a later stamps C11Cpb on this same set.
    ''' </summary>
    Public Sub Lee_Para_Asientos_Contables(ByRef pCia As Integer, ByRef pFeh As String)
        Existe = False
        strTabla = tClt11a & "a "
        strCampos = "a.* "
        strFiltro = "a.C11CIA = " & pCia & " and a.C11Feh <= '" & TextoSql(pFeh) _
            & "' and a.C11Cpb = 0 "
        strOrden = "Order by a.C11Cia, a.C11Trn, a.C11Feh, a.C11Ide"
        Dt11a = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt11a.Rows.Count > 0 Then Existe = True

    End Sub
    ''' <summary>
    ''' Setting strFiltro before LeeReg makes LeeReg skip building its own filter; with pFac and
    ''' pIde both zero the filter is the company alone, and the first document in LeeReg's order is
    ''' loaded.
    ''' </summary>
    Public Sub LeeUnaFactura(ByRef pCia As Integer, ByRef pFac As Integer, ByRef pIde As Integer)
        strFiltro = "a.C11CIA = " & pCia
        If pFac > 0 Then strFiltro &= " and a.C11Fac = " & pFac
        If pIde > 0 Then strFiltro &= " and a.C11Ide = " & pIde
        LeeReg()
    End Sub

    ''' <summary>
    ''' Summarizes balances per C11Clt. SalAnt sums C11Net before wFehDes and PagAnt sums Clt12a
    ''' amounts before wFehDes, while FacMes and PagMes do the same inside the range. Only documents
    ''' dated up to wFehHas produce rows. The SQL returns Saldo as a 0.0 placeholder that the loop
    ''' fills.
    ''' </summary>
    Public Sub LeeBalance_Resumen_Pagador()
        Existe = False

        strBalance = "Select a.C11Clt, " _
& "(RTrim(b.G11Nam) + ' ' + Rtrim(b.G11Ape)) as G11NamClt, SalAnt, " _
& "PagAnt, FacMes, PagMes, 0.0 as Saldo " _
& "From Clt11a a Left Join Ges11  b on b.G11Cod = a.C11Clt " _
& "Left Join(select C11Clt, Sum(C11Net) as SalAnt from clt11a " _
& "where C11Cia = " & C11Cia & " and c11Feh < '" & TextoSql(wFehDes) & "' group by C11Clt) c on c.C11Clt = a.C11Clt " _
& "Left Join(Select C12Clt, Sum(C12Mon) As PagAnt from clt12a Left Join clt11a on C12Id11=C11Ide where C11Cia = " & C11Cia & " and c12Feh < '" _
& TextoSql(wFehDes) & "' group by C12Clt) d on d.C12Clt = a.C11Clt " _
& "Left Join(select C11Clt, Sum(C11Net) as FacMes from clt11a " _
& "where C11Cia = " & C11Cia & " and c11Feh >= '" & TextoSql(wFehDes) & "' and c11Feh <= '" & TextoSql(wFehHas) _
& "' group by C11Clt) e on e.C11Clt = a.C11Clt " _
& "Left Join(select C12Clt, Sum(C12Mon) as PagMes from clt12a Left Join clt11a on C12Id11=C11Ide " _
& "where C11Cia = " & C11Cia & " and c12Feh >= '" & TextoSql(wFehDes) & "' and c12Feh <= '" & TextoSql(wFehHas) _
& "' group by C12Clt) f on f.C12Clt = a.C11Clt " _
& "where a.C11Cia = " & C11Cia & " and a.C11Feh <= '" & TextoSql(wFehHas) _
& "'group by a.C11Clt, G11Nam, G11Ape, SalAnt, PagAnt, FacMes, PagMes " _
& "order by b.G11Nam, b.G11Ape "

        Dt11a = Conex.LeerLibre(strBalance)
        If Dt11a.Rows.Count > 0 Then
            Existe = True
            Dim SalAnt As Decimal
            Dim PagAnt As Decimal
            Dim FacMes As Decimal
            Dim PagMes As Decimal
            Dim Saldo As Decimal
            ' A left join leaves a sum null when a C11Clt has no rows in that period, so each null
            ' becomes 0 before the arithmetic. Earlier payments are folded into the opening
            ' balance, and Saldo adds the remaining sums, so payments reduce it when stored as
            ' negative amounts. Example: SalAnt 500, PagAnt -200, FacMes 300, PagMes -100 gives
            ' SalAnt 300, PagAnt 0, Saldo 500.
            For Each dr As DataRow In Dt11a.Rows
                If IsDBNull(dr("SalAnt")) Then
                    dr("SalAnt") = 0
                End If
                If IsDBNull(dr("PagAnt")) Then
                    dr("PagAnt") = 0
                End If
                If IsDBNull(dr("FacMes")) Then
                    dr("FacMes") = 0
                End If
                If IsDBNull(dr("PagMes")) Then
                    dr("PagMes") = 0
                End If
                SalAnt = dr("SalAnt")
                PagAnt = dr("PagAnt")
                FacMes = dr("FacMes")
                PagMes = dr("PagMes")
                SalAnt += PagAnt
                PagAnt = 0
                Saldo = SalAnt + FacMes + PagMes
                dr("SalAnt") = SalAnt
                dr("PagAnt") = PagAnt
                dr("FacMes") = FacMes
                dr("PagMes") = PagMes
                dr("Saldo") = Saldo
                ' A row with no opening balance and no movement in the range is only marked
                ' deleted during the loop; AcceptChanges below removes it from Dt11a.
                If SalAnt = 0 And FacMes = 0 And PagMes = 0 Then dr.Delete()
            Next
            Dt11a.AcceptChanges()
        End If
    End Sub
    ''' <summary>
    ''' Same balance as LeeBalance_Resumen_Pagador, but split per C11Clt and C11Cus pair, with each
    ''' sum joined on both codes; pClt and pCus narrow the outer rows only when positive.
    ''' </summary>
    Public Sub LeeBalance_Resumen_Pagador_Customer(pClt As Integer, pCus As Integer)
        Dim wq As String = ""
        If pClt > 0 Then wq &= " and a.C11Clt = " & pClt
        If pCus > 0 Then wq &= " and a.C11Cus = " & pCus
        strBalance = "Select a.C11Clt, " _
& "(RTrim(b.G11Nam) + ' ' + Rtrim(b.G11Ape)) as G11NamClt, a.C11Cus, (RTrim(h.G11Nam) + ' ' + Rtrim(h.G11Ape)) as G11NamCus, SalAnt, " _
& "PagAnt, FacMes, PagMes, 0.0 as Saldo " _
& "From Clt11a a Left Join Ges11  b on b.G11Cod = a.C11Clt Left Join Ges11  h on h.G11Cod = a.C11Cus " _
& "Left Join(select C11Clt, C11Cus, Sum(C11Net) as SalAnt from clt11a " _
& "where C11Cia = " & C11Cia & " and c11Feh < '" & TextoSql(wFehDes) & "' group by C11Clt, C11Cus) c on c.C11Clt = a.C11Clt and c.C11Cus = a.C11Cus " _
& "Left Join(Select C12Clt, C11Cus, Sum(C12Mon) As PagAnt from Clt12a Left Join clt11a on C12Id11=C11Ide where C11Cia = " & C11Cia & " and C12Feh < '" _
& TextoSql(wFehDes) & "' group by C12Clt, C11Cus) d on d.C12Clt = a.C11Clt and d.C11Cus = a.C11Cus " _
& "Left Join(select C11Clt, C11Cus, Sum(C11Net) as FacMes from clt11a " _
& "where C11Cia = " & C11Cia & " and c11Feh >= '" & TextoSql(wFehDes) & "' and c11Feh <= '" & TextoSql(wFehHas) _
& "' group by C11Clt, C11Cus) e on e.C11Clt = a.C11Clt and e.C11Cus = a.C11Cus " _
& "Left Join(select C12Clt, C11Cus, Sum(C12Mon) as PagMes from Clt12a " _
& " Left Join clt11a on C12Id11=C11Ide where C11Cia = " & C11Cia & " and c12Feh >= '" & TextoSql(wFehDes) & "' and c12Feh <= '" & TextoSql(wFehHas) _
& "' group by C12Clt, C11Cus) f on f.C12Clt = a.C11Clt and f.C11Cus = a.C11Cus " _
& "where a.C11Cia = " & C11Cia & " and a.C11Feh <= '" & TextoSql(wFehHas) & "'" & wq _
& " group by a.C11Clt, b.G11Nam, b.G11Ape, a.C11Cus, h.G11Nam, h.G11Ape, SalAnt, PagAnt, FacMes, PagMes " _
& "order by b.G11Nam, b.G11Ape "

        Dt11a = Conex.LeerLibre(strBalance)
        If Dt11a.Rows.Count > 0 Then
            Existe = True
            Dim SalAnt As Decimal
            Dim PagAnt As Decimal
            Dim FacMes As Decimal
            Dim PagMes As Decimal
            Dim Saldo As Decimal
            ' Same null handling, folding of earlier payments and removal of idle rows as in
            ' LeeBalance_Resumen_Pagador.
            For Each dr As DataRow In Dt11a.Rows
                If IsDBNull(dr("SalAnt")) Then
                    dr("SalAnt") = 0
                End If
                If IsDBNull(dr("PagAnt")) Then
                    dr("PagAnt") = 0
                End If
                If IsDBNull(dr("FacMes")) Then
                    dr("FacMes") = 0
                End If
                If IsDBNull(dr("PagMes")) Then
                    dr("PagMes") = 0
                End If
                SalAnt = dr("SalAnt")
                PagAnt = dr("PagAnt")
                FacMes = dr("FacMes")
                PagMes = dr("PagMes")
                SalAnt += PagAnt
                PagAnt = 0
                Saldo = SalAnt + FacMes + PagMes
                dr("SalAnt") = SalAnt
                dr("PagAnt") = PagAnt
                dr("FacMes") = FacMes
                dr("PagMes") = PagMes
                dr("Saldo") = Saldo
                dr("SalAnt") = SalAnt
                dr("PagAnt") = PagAnt
                dr("FacMes") = FacMes
                dr("PagMes") = PagMes
                dr("Saldo") = Saldo
                If SalAnt = 0 And FacMes = 0 And PagMes = 0 Then dr.Delete()
            Next
            Dt11a.AcceptChanges()
        End If
    End Sub
    ''' <summary>
    ''' Per-document version: each sum is grouped by C11Ide, so a row shows one document's opening
    ''' balance, payments and period movement. Each row also carries the document's invoice number,
    ''' transaction and last payment date. pClt and pCus filter only when positive.
    ''' </summary>
    Public Sub LeeBalance_Detallado_Pagador(pClt As Integer, pCus As Integer)

        Dim wq As String = ""
        If pClt > 0 Then wq &= " and a.C11Clt = " & pClt
        If pCus > 0 Then wq &= " and a.C11Cus = " & pCus
        strBalance = "Select a.C11Ide, a.C11Fac, a.C11Trn, a.C11Feh, a.C11UPag, " _
& "a.C11Clt, (RTrim(b.G11Nam) + ' ' + Rtrim(b.G11Ape)) as G11NamClt, a.C11Cus, " _
& "(RTrim(h.G11Nam) + ' ' + Rtrim(h.G11Ape)) as G11NamCus, SalAnt, " _
        & "PagAnt, FacMes, PagMes, 0.0 as Saldo From Clt11a a " _
& "Left Join Ges11  b on b.G11Cod = a.C11Clt Left Join Ges11  h on h.G11Cod = a.C11Cus " _
& "Left Join(select C11Ide,  Sum(C11Net) as SalAnt from clt11a " _
& "where c11Feh < '" & TextoSql(wFehDes) _
& "' group by C11Ide) c on c.C11Ide = a.C11Ide " _
& "Left Join(Select C12Id11, Sum(C12Mon) As PagAnt from Clt12a Left Join clt11a on C12Id11=C11Ide where C12Feh < '" _
& TextoSql(wFehDes) & "' group by C12Id11) d on d.C12Id11 = a.C11Ide " _
& "Left Join(select C11Ide, Sum(C11Net) as FacMes from clt11a " _
& "where c11Feh >= '" & TextoSql(wFehDes) & "' and c11Feh <= '" & TextoSql(wFehHas) _
& "' group by C11Ide) e on e.C11Ide = a.C11Ide " _
& "Left Join(select C12Id11, Sum(C12Mon) as PagMes from Clt12a " _
& "Left Join clt11a on C12Id11=C11Ide where c12Feh >= '" & TextoSql(wFehDes) & "' and c12Feh <= '" & TextoSql(wFehHas) _
& "' group by C12Id11, C11Cus) f on f.C12Id11 = a.C11Ide " _
& "where a.C11Cia = " & C11Cia & " and a.C11Feh <= '" & TextoSql(wFehHas) _
& "'" & wq _
& " group by a.C11Ide, a.C11Fac, a.C11Trn, a.C11Feh, a.C11UPag, a.C11Clt, b.G11Nam, b.G11Ape, a.C11Cus, h.G11Nam, h.G11Ape, SalAnt, PagAnt, FacMes, PagMes " _
& "order by a.C11Clt, a.C11Fac, a.C11Ide "

        Dt11a = Conex.LeerLibre(strBalance)
        If Dt11a.Rows.Count > 0 Then
            Existe = True
            Dim SalAnt As Decimal
            Dim PagAnt As Decimal
            Dim FacMes As Decimal
            Dim PagMes As Decimal
            Dim Saldo As Decimal
            ' Same per-row arithmetic as the summary versions. Example: a document of 100 issued
            ' before the range, with -40 paid before it and -60 paid inside it, ends with SalAnt
            ' 60, PagMes -60 and Saldo 0, and it is kept because PagMes is nonzero.
            For Each dr As DataRow In Dt11a.Rows
                If IsDBNull(dr("SalAnt")) Then
                    dr("SalAnt") = 0
                End If
                If IsDBNull(dr("PagAnt")) Then
                    dr("PagAnt") = 0
                End If
                If IsDBNull(dr("FacMes")) Then
                    dr("FacMes") = 0
                End If
                If IsDBNull(dr("PagMes")) Then
                    dr("PagMes") = 0
                End If
                SalAnt = dr("SalAnt")
                PagAnt = dr("PagAnt")
                FacMes = dr("FacMes")
                PagMes = dr("PagMes")
                SalAnt += PagAnt
                PagAnt = 0
                Saldo = SalAnt + FacMes + PagMes
                dr("SalAnt") = SalAnt
                dr("PagAnt") = PagAnt
                dr("FacMes") = FacMes
                dr("PagMes") = PagMes
                dr("Saldo") = Saldo
                dr("SalAnt") = SalAnt
                dr("PagAnt") = PagAnt
                dr("FacMes") = FacMes
                dr("PagMes") = PagMes
                dr("Saldo") = Saldo
                If SalAnt = 0 And FacMes = 0 And PagMes = 0 Then dr.Delete()
            Next
            Dt11a.AcceptChanges()
        End If
    End Sub
    ''' <summary>
    ''' Lists documents as of wFehHas. The first half of the union takes documents with a nonzero
    ''' stored balance; the second takes settled ones whose last payment date is on or after
    ''' wFehDes. Payments are summed only up to wFehHas, and the loop rewrites C11Mov, C11UPag and
    ''' C11Sal from that sum, so each row shows the balance at the cutoff. Example: C11Net 100 with
    ''' -40 paid by the cutoff shows C11Sal 60.
    ''' </summary>
    Public Sub LeeBalanceDetallado()
        Existe = False
        Dim wqMov As String = "Select a.C11Ide, a.C11Clt, a.C11Cus, a.C11Fac, " _
        & "a.C11Trn, a.C11Doc, a.C11Feh, a.C11Net, a.C11Mov, a.C11UPag, " _
        & "a.C11Sal, b.C12MonT, b.C12FehT, (RTrim(f.G11Nam) + ' ' + Rtrim(f.G11Ape)) as G11NamCus, " _
        & "(RTrim(g.G11Nam) + ' ' + Rtrim(g.G11Ape)) as G11NamClt " _
        & "From Clt11a a Left  Join(select C12Id11, Sum(C12Mon) As C12MonT, " _
        & "Max(C12Feh) as C12FehT From Clt12a Where C12Feh <= '" _
        & TextoSql(wFehHas) & "' group by C12Id11) b On C12Id11 = " _
        & "a.C11Ide Left Join Ges11   f on f.G11Cod = a.C11Cus " _
        & "Left Join Ges11   g on g.G11Cod = a.C11Clt "
        strBalance = wqMov _
        & "Where C11Cia = " & ClinDTMem.wg01.G01CIA _
        & " and C11Sal <> 0 And C11Feh <= '" & TextoSql(wFehHas) & "' union " _
        & wqMov _
        & "Where C11Cia = " & ClinDTMem.wg01.G01CIA _
        & " and C11Sal  = 0 And C11Feh <= '" & TextoSql(wFehHas) _
        & "' And C11Upag >= '" & TextoSql(wFehDes) _
        & "' Order by C11Clt, C11Feh "

        Dt11a = Conex.LeerLibre(strBalance)
        If Dt11a.Rows.Count > 0 Then
            Existe = True
            ' The loop uses the class fields C11Mov, C11UPag, C11Net and C11Sal as scratch, so
            ' afterwards they hold the last row's values rather than a loaded document. A document
            ' with no payment up to the cutoff gets C11Mov 0 and a blank C11UPag.
            For Each dr As DataRow In Dt11a.Rows
                If IsDBNull(dr("C12MonT")) Then
                    C11Mov = 0
                    C11UPag = " "
                Else
                    C11Mov = dr("C12MonT")
                    C11UPag = dr("C12FehT")
                End If
                C11Net = dr("C11Net")
                C11Sal = C11Net + C11Mov
                dr("C11Mov") = C11Mov
                dr("C11UPag") = C11UPag
                dr("C11Sal") = C11Sal
            Next
            Dt11a.AcceptChanges()
        End If
    End Sub
    ''' <summary>
    ''' Builds a statement of account that lists each document with its service rows from Ges19Cus,
    ''' Ges19App and Ges22Mon. Unlike LeeReg's filter, strFiltro here starts with the Where keyword
    ''' because it is appended to a full statement, and the field keeps that text after the call.
    ''' </summary>
    Public Sub EstadoDeCuenta_Por_Servicio(pClt As Integer, pCus As Integer)

        strFiltro = "where a.C11Cia = " & C11Cia

        If pClt > 0 Then strFiltro &= " and a.C11Clt = " & pClt
        If pCus > 0 Then strFiltro &= " and a.C11Cus = " & pCus

        ' Pending mode drops both date bounds and keeps only documents with a nonzero stored
        ' balance.
        If LeeSoloPendientes Then
            strFiltro &= " and a.C11Sal <> 0 "
        Else
            If wFehDes.Length = 10 Then
                strFiltro &= " and a.C11Feh >= '" & TextoSql(wFehDes) & "'"
            End If
            If wFehHas.Length = 10 Then
                strFiltro &= " and a.C11Feh <= '" & TextoSql(wFehHas) & "'"
            End If
        End If

        strBalance = "Select a.*, ' ' as C11FehE,   " & vbCrLf _
        & "                      c.G19Ide, c.G19Tim3, c.G19Tim4, c.G19Min2, c.G19Min2a, c.G19Min3, Rtrim(c.G19Tex0) as G19Tex0, " & vbCrLf _
        & "                      d.G19Att, d.G19Date, d.G19Tipo, d.G19Lugar, " & vbCrLf _
        & "                      e.G22Gru, e.G22Trn, e.G22Mon, (RTrim(b.G11Nam) + ' ' + Rtrim(b.G11Ape)) as G11NamClt, " & vbCrLf _
        & "                      (RTrim(h.G11Nam) + ' ' + Rtrim(h.G11Ape)) as G11NamCus, " & vbCrLf _
        & "                      (RTrim(i.G11Nam) + ' ' + Rtrim(i.G11Ape)) as G11NamTer From Clt11a a Left Join Ges11  b on b.G11Cod = a.C11Clt " _
        & "Left Join Ges11  h on h.G11Cod = a.C11Cus " _
        & "Left Join Ges19Cus c on c.G19Cus = a.C11Cus and c.G19Fact = a.C11Fac " _
        & "Left Join Ges19App d on d.G19Ide = c.G19Ide " _
        & "Left Join Ges11  i on i.G11Cod = d.G19Att " _
        & "Left Join Ges22Mon e on e.G22Ide = c.G19Ide and e.G22Cod = c.G19Cus and e.G22Ide11 = a.C11Ide "

        strBalance &= strFiltro _
        & " Order by a.C11Cus, a.C11Feh, a.C11Ide "

        Dt11a = Conex.LeerLibre(strBalance)
        If Dt11a.Rows.Count > 0 Then
            Existe = True
            Dim wfh As DateTime
            Dim ConFact As Integer
            Dim wIde As Integer
            ConFact = 0
            ' C11Feh is rewritten into C11FehE as month abbreviation, day and year, using the
            ' current culture's month names. One document can join several service rows, and the
            ' sort order puts rows of the same C11Ide next to each other. Every repeat after the
            ' first gets C11Net, C11Mov and C11Sal set to 0, so totals count the document once.
            ' Example: document 7 joined to three services keeps its amounts on the first row
            ' only.
            For Each dr As DataRow In Dt11a.Rows
                wfh = dr("C11Feh")
                dr("C11FehE") = String.Format("{0:MMM-dd-yyyy}", wfh)
                If Not IsDBNull(dr("G19Date")) Then
                    wfh = dr("G19Date")
                    dr("G19Date") = String.Format("{0:MMM-dd-yyyy}", wfh)
                End If
                wIde = dr("C11Ide")
                If ConFact = wIde Then
                    dr("C11Net") = 0
                    dr("C11Mov") = 0
                    dr("C11Sal") = 0
                End If
                ConFact = wIde
            Next
            Dt11a.AcceptChanges()
        End If
    End Sub

    ''' <summary>
    ''' Counts documents of the session company with invoice number pC11Fac, since GenerarFactura1
    ''' can give several documents the same invoice number. The count replaces Dt11a, so earlier
    ''' results are no longer available to the UbicarEnDt searches.
    ''' </summary>
    Public Sub Lee_CanFa1(ByRef pC11Fac As Integer)
        CanFa1 = 0
        StrLibre = "Select count(*) as CanFa1 from Clt11a where " _
        & "C11Cia = " & ClinDTMem.wg01.G01CIA _
        & " and C11Fac = " & pC11Fac
        Dt11a = Conex.LeerLibre(StrLibre)
        If Dt11a.Rows.Count < 1 Then Exit Sub
        CanFa1 = Dt11a.Rows(0).Item(0)
    End Sub
    ''' <summary>
    ''' Copies a row into the fields. Columns that every Clt11a query returns are read directly and
    ''' throw if missing or null. Columns that only some queries join are read inside Try blocks, so
    ''' a missing column or a DBNull from an unmatched left join falls back to a blank, to 0, or for
    ''' C11FehE to the raw C11Feh. The parameter wr shadows the class field of the same name.
    ''' </summary>
    Public Sub CargarRegistro(ByRef wr As DataRow)
        C11Ide = wr("C11Ide")
        C11Cia = wr("C11CIA")
        C11Cus = wr("C11Cus")
        C11Clt = wr("C11Clt")
        C11Age = wr("C11AGE")
        C11Fac = wr("C11Fac")
        C11Trn = wr("C11TRN")
        C11Doc = wr("C11Doc")
        C11Feh = wr("C11Feh")
        C11Bru = wr("C11BRU")
        C11IVA = wr("C11IVA")
        C11Net = wr("C11Net")
        C11Mov = wr("C11Mov")
        C11Sal = wr("C11Sal")
        C11IVAp = wr("C11IVAP")
        C11UPag = wr("C11UPag")
        C11Cpb = wr("C11Cpb")
        C11User = wr("C11User")
        C11FMod = wr("C11FMod")
        Try
            C11FehE = wr("C11FehE") 'Fecha en Formato Español MM-DD-YYYY
        Catch ex As Exception
            C11FehE = C11Feh
        End Try
        Try
            C11Tex = wr("C11Tex") 'Campo del Memo en la tabla Clt11b
        Catch ex As Exception
            C11Tex = " "
        End Try

        Try
            G11NamCus = wr("G11NamCus") 'Campo en la Cust G11NamCus
        Catch ex As Exception
            G11NamCus = " "
        End Try
        Try
            G11NamClt = wr("G11NamClt") 'Campo en la Pagador G11NamClt
        Catch ex As Exception
            G11NamClt = " "
        End Try
        ' The three Inv05t columns share one Try, so if any of them fails all three are reset.
        Try
            I05Nom = wr("I05Nom")
            I05Abr = wr("I05Abr")
            I05Que = wr("I05Que")
        Catch ex As Exception
            I05Nom = " "
            I05Abr = " "
            I05Que = 0
        End Try
    End Sub
    ''' <summary>
    ''' Inserts the fields as a new document. HayError starts True and stays so when no document
    ''' number or invoice number can be obtained, and then nothing is written. Net and balance are
    ''' always recomputed, overriding any values already set: C11Bru 100, C11IVA 12 and C11Mov -50
    ''' give C11Net 112 and C11Sal 62. CanGrabados rises only when Conex.WritDatos returns False.
    ''' </summary>
    Public Sub GrabaReg()
        HayError = True
        PonAuditoria()
        If C11Cia = 0 Then C11Cia = ClinDTMem.wg01.G01CIA
        If C11Age = 0 Then C11Age = ClinDTMem.wg02.G02AGE
        'Consigo el numero del Ingreso para Crear la Factura o el Pago
        If C11Ide = 0 Then ClinDTMem.wg00.DameNroCxc(C11Ide)
        If C11Ide = 0 Then Exit Sub
        'Consigo el numero de Factura para este Documento
        If C11Fac = 0 Then ClinDTMem.wg00.DameNroFac(C11Fac)
        If C11Fac = 0 Then Exit Sub

        C11Net = C11Bru + C11IVA
        C11Sal = C11Net + C11Mov
        HayError = False
        strTabla = "Clt11a"
        strCampos = "(C11Ide, C11CIA, C11Cus, C11CLT, C11AGE, C11FAC, " _
        & "C11TRN, C11Doc, C11Feh, C11BRU, C11IVA, C11Net, C11Mov, " _
        & "C11SAL, C11IVAp, C11UPAG, C11CPB, C11User, C11FMod)"
        ' Values are separated with ";" at this stage. Commas outside quoted text become periods so
        ' decimals written with a comma reach SQL with a period. Only after that does ";" become
        ' the real separator. Quoted text is kept as typed.
        strValores = "(" & C11Ide & "; " & C11Cia & "; " & C11Cus & "; " _
        & C11Clt & "; " & C11Age & "; " & C11Fac & "; " & C11Trn & "; " _
        & C11Doc & "; '" & Replace(C11Feh, "'", "''") & "'; " & C11Bru & "; " & C11IVA & "; " _
        & C11Net & "; " & C11Mov & "; " & C11Sal & "; " & C11IVAp & "; '" _
        & Replace(C11UPag, "'", "''") & "'; " & C11Cpb _
        & "; '" & Replace(C11User, "'", "''") & "'; '" & Replace(C11FMod, "'", "''") & "')"
        strValores = Separadores(strValores)
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
        If Not IOerror Then
            CanGrabados += 1
        End If
    End Sub
    ''' <summary>
    ''' Writes every column from the fields over the row with the same C11Ide, using the same
    ''' semicolon convention as GrabaReg. Unlike GrabaReg it does not recompute C11Net or C11Sal, so
    ''' callers must set them first, as Recalcular_Bruto_Factura does.
    ''' </summary>
    Public Sub ModificarReg()

        PonAuditoria()
        strTabla = "Clt11a"
        strValores = "C11Cia = " & C11Cia _
            & "; C11Cus = " & C11Cus _
            & "; C11Clt = " & C11Clt _
            & "; C11Age = " & C11Age _
            & "; C11Fac = " & C11Fac _
            & "; C11Trn = " & C11Trn _
            & "; C11Doc = " & C11Doc _
            & "; C11Feh = '" & Replace(C11Feh, "'", "''") _
            & "'; C11Bru = " & C11Bru _
            & "; C11Iva = " & C11IVA _
            & "; C11Net = " & C11Net _
            & "; C11Mov = " & C11Mov _
            & "; C11Sal = " & C11Sal _
            & "; C11IvaP = " & C11IVAp _
            & "; C11UPag = '" & Replace(C11UPag, "'", "''") _
            & "'; C11Cpb = " & C11Cpb _
            & "; C11User = '" & Replace(C11User, "'", "''") _
            & "'; C11FMod = '" & Replace(C11FMod, "'", "''") & "'"
        strFiltro = "C11Ide = " & C11Ide
        ModificarInterno()
    End Sub
    ''' <summary>
    ''' Runs an update from strTabla, strValores and strFiltro. Separadores runs only when
    ''' strValores holds more than one character. The free-form updates in this class put their
    ''' whole statement in strTabla and empty the other two, so no separator conversion touches
    ''' them.
    ''' </summary>
    Public Sub ModificarInterno()
        IOerror = False
        If strValores.Length > 1 Then
            strValores = Separadores(strValores)
        End If

        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub
    ''' <summary>
    ''' Deletes by C11Ide when it is positive; otherwise by company plus whichever of C11Cus,
    ''' C11Clt, C11Age and C11Fac are positive. With all of those zero the filter is the company
    ''' alone and matches every document of C11Cia.
    ''' </summary>
    Public Sub EliminaReg()
        IOerror = False
        strTabla = "Clt11a"
        If C11Ide > 0 Then
            strFiltro = "C11Ide = " & C11Ide
        Else
            strFiltro = "C11CIA=" & C11Cia

            If C11Cus > 0 Then
                strFiltro &= " and C11Cus=" & C11Cus
            End If
            If C11Clt > 0 Then
                strFiltro &= " and C11Clt=" & C11Clt
            End If
            If C11Age > 0 Then
                strFiltro &= " and C11AGE=" & C11Age
            End If
            If C11Fac > 0 Then
                strFiltro &= " and C11Fac=" & C11Fac
            End If
        End If
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
    End Sub
    ''' <summary>
    ''' Deletes a document by ID, by invoice number, or by both, then clears the billing marks that
    ''' GenerarFactura1 set. With both arguments zero it sets HayError and changes nothing.
    ''' </summary>
    Public Sub EliminaFacturaQuitaMarcas(ByRef p11Ide As Integer, ByRef p11Fac As Integer)
        If p11Ide = 0 And p11Fac = 0 Then
            HayError = True
            Exit Sub
        End If
        strTabla = "Clt11a"
        strFiltro = "C11Cia = " & ClinDTMem.wg01.G01CIA
        If p11Ide > 0 Then
            strFiltro &= " and C11Ide = " & p11Ide
        End If
        If p11Fac > 0 Then
            strFiltro &= " and C11FAC = " & p11Fac
        End If
        IOerror = False
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
        ' Ges19Cus marks hold only the invoice number, so they are cleared only when the delete is
        ' by invoice number alone; deleting by ID leaves them marked.
        If p11Ide = 0 Then
            'Quita la Marca de estos Aplicativos que se pueden facturar
            strTabla = "Ges19Cus"
            strValores = "G19Fact = 0 "
            strFiltro = "G19Fact = " & p11Fac
            IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)
        End If
        'Si la factura ha sido creada a través del ID la borra
        strTabla = "Ges22Mon"
        ' This text goes straight to Conex.UpdaDatos without Separadores, so it uses a comma.
        ' IOerror ends up holding only the result of this last call.
        strValores = "G22Fac = 0, G22Ide11 = 0 "
        strFiltro = "G22Cia = " & ClinDTMem.wg01.G01CIA
        If p11Ide > 0 Then
            strFiltro &= " and G22Ide11 = " & p11Ide
        End If
        If p11Fac > 0 Then
            strFiltro &= " and G22Fac = " & p11Fac
        End If
        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub
    ''' <summary>
    ''' Rebuilds the gross amount from the Ges22Mon amounts linked to the document, recomputes tax,
    ''' net and balance, and saves with ModificarReg. The join yields one row per linked amount;
    ''' with none, the single row has a null G22Mon and the gross becomes 0. Example: amounts 80 and
    ''' 20 give C11Bru 100, and with C11IVAp 12 that makes C11IVA 12 and C11Net 112; a C11Mov of -50
    ''' leaves C11Sal 62. An unknown ID exits with Existe False and nothing changed.
    ''' </summary>
    Public Sub Recalcular_Bruto_Factura(p11Ide As Integer)
        Existe = False
        Dim wValor As Decimal
        StrLibre = "Select * from CLT11a Left Join Ges22Mon on G22Ide11 = C11Ide Where C11Ide = " & p11Ide
        Dt11a = Conex.LeerLibre(StrLibre)
        If Dt11a.Rows.Count < 1 Then Exit Sub
        CargarRegistro(Dt11a.Rows(0))
        C11Bru = 0
        C11IVA = 0
        ' For Each without As uses the class field dr, which keeps the last row afterwards.
        For Each dr In Dt11a.Rows
            If IsDBNull(dr("G22Mon")) Then
                wValor = 0
            Else
                wValor = dr("G22Mon")
            End If
            C11Bru += wValor
        Next
        If C11Bru <> 0 Then
            If C11IVAp <> 0 Then
                C11IVA = C11Bru * (C11IVAp / 100)
            End If
        End If
        C11Net = C11Bru + C11IVA
        C11Sal = C11Net + C11Mov
        ModificarReg()

    End Sub
    ''' <summary>
    ''' Bills every nonzero Ges22Mon amount not yet linked to a document (G22Ide11 = 0) with a
    ''' service date up to pwDate, for one customer when pwCust is positive, otherwise for all. Rows
    ''' come sorted by G22Cod then G22Pag, and each run of equal G22Cod and G22Pag becomes one
    ''' document. A new G22Pag under the same G22Cod gets a new document ID but keeps the invoice
    ''' number. Example: rows (G22Cod, G22Pag, G22Mon) of (5,9,100), (5,9,50), (5,12,30) and
    ''' (8,8,70) give documents of 150 and 30 sharing one invoice number, plus a document of 70 with
    ''' its own.
    ''' </summary>
    Public Sub GenerarFactura1(pwDate As String, pwCust As Integer)
        wg22a = New ClGes22
        wg22a.G22Cia = ClinDTMem.wg01.G01CIA
        wg22a.wFehDes = ""
        wg22a.wFehHas = pwDate
        wg22a.G22Cod = pwCust
        wg22a.strFiltro = "G22Cia = " & wg22a.G22Cia _
                    & " and G22Ide11 = 0 and G22Mon <> 0 and G19Date <= '" _
                    & TextoSql(wg22a.wFehHas) & "'"
        If wg22a.G22Cod > 0 Then
            wg22a.strFiltro &= " and G22Cod = " & wg22a.G22Cod
        End If
        wg22a.strOrden = " order by G22Cia, G22Cod, G22Pag, G22Ide "

        wg22a.LeeReg()
        If wg22a.Dt22.Rows.Count < 1 Then
            Exit Sub
        End If
        SavCus = 0
        SavPag = 0
        For Each wg22a.Dw In wg22a.Dt22.Rows
            wg22a.CargarRegistro(wg22a.Dw)
            'Arma el Documento de Factura
            If SavCus = 0 Then
                ArmaClt11()
            End If
            ' A change of G22Cod or G22Pag saves the finished document before starting the next
            ' one; on the first row ArmaClt11 has just set both saved codes, so nothing is saved
            ' yet.
            If SavCus <> wg22a.G22Cod Or SavPag <> wg22a.G22Pag Then
                GrabaReg()
                ArmaClt11()
            End If
            ' Tax stays 0 because ArmaClt11 sets C11IVAp to 0, so GrabaReg makes C11Net equal to
            ' the summed amounts.
            C11Bru += wg22a.G22Mon

            'Actualiza el Archivo Ges22Mon con el Numero de la Factura
            wg22a.strTabla = "Ges22Mon"
            ' The amount is linked to the document and invoice numbers already reserved by
            ' ArmaClt11, before GrabaReg inserts that document; the G22Ide11 = 0 condition keeps
            ' an amount from being linked twice.
            wg22a.strValores = "G22Ide11 = " & C11Ide _
                & "; G22Fac = " & C11Fac
            wg22a.strFiltro = "G22Cia = " & wg22a.G22Cia _
                & "  and G22Cod = " & wg22a.G22Cod _
                & "  and G22Ide = " & wg22a.G22Ide _
                & "  and G22Pag = " & wg22a.G22Pag _
                & " and G22Ide11 = 0"
            wg22a.ModificarInterno()

            wg22a.strTabla = "Ges19Cus"
            ' The service row gets the invoice number only while it is still unmarked, so a
            ' service billed earlier keeps its first invoice.
            wg22a.strValores = "G19Fact = " & C11Fac
            wg22a.strFiltro = "G19Ide = " & wg22a.G22Ide _
                & "  and G19Cus = " & wg22a.G22Cod _
                & " and G19Fact = 0"
            wg22a.ModificarInterno()
        Next

        'Graba el ultimo documento
        GrabaReg()
    End Sub
    ''' <summary>
    ''' Starts a new document from the current wg22a row. It always reserves a new C11Ide, but
    ''' fetches a new invoice number only when G22Cod differs from SavCus or C11Fac is still 0. All
    ''' amounts are zeroed, and G22Cod and G22Pag are recorded in SavCus and SavPag for the next
    ''' comparison.
    ''' </summary>
    Private Sub ArmaClt11()
        C11Ide = 0
        ClinDTMem.wg00.DameNroCxc(C11Ide)
        C11Cia = wg22a.G22Cia
        C11Cus = wg22a.G22Cod
        C11Clt = wg22a.G22Pag
        C11Age = ClinDTMem.wg02.G02AGE
        If SavCus <> wg22a.G22Cod Then
            C11Fac = 0
        End If
        If C11Fac = 0 Then ClinDTMem.wg00.DameNroFac(C11Fac)
        C11Trn = SavTrn
        C11Doc = 0
        C11Feh = ClinDTMem.wg00.G00Hoy
        C11Bru = 0
        C11IVA = 0
        C11Net = 0
        C11Mov = 0
        C11Sal = 0
        C11IVAp = 0
        C11UPag = " "
        C11Cpb = 0
        SavCus = wg22a.G22Cod
        SavPag = wg22a.G22Pag
    End Sub
    ''' <summary>
    ''' Looks up a document among the rows Dt11a already holds, without a database read. C11Ide and
    ''' C11Fac are cleared first, so a miss leaves them 0 while other fields keep their earlier
    ''' values; the return value is the error text, or an empty string on success.
    ''' </summary>
    Public Function UbicarEnDtIde(p11Ide As Integer) As String
        Existe = False
        HayError = True
        TxtError = "No Existe el Documento con ID: " & p11Ide.ToString
        C11Ide = 0
        C11Fac = 0
        If Dt11a Is Nothing Then
            Return TxtError
        Else
            wFilt = "C11Ide = " & p11Ide
            wr = Dt11a.Select(wFilt)
            If wr.Count > 0 Then
                Existe = True
                HayError = False
                TxtError = ""
                CargarRegistro(wr(0))
            End If
            Return TxtError
        End If
    End Function
    ''' <summary>
    ''' Finds every row under an invoice number in Dt11a and loads each in turn, so the fields end
    ''' with the last match while SavC11Mov totals C11Mov across all of them. Example: two documents
    ''' with C11Mov -30 and -20 leave SavC11Mov -50, with the second document loaded.
    ''' </summary>
    Public Function UbicarEnDtFacturas(p11Fac As Integer) As String

        Existe = False
        HayError = True
        TxtError = "No Existe el Documento con Invoice: " & p11Fac.ToString
        C11Ide = 0
        C11Fac = 0
        C11Mov = 0
        SavC11Mov = 0
        If Dt11a Is Nothing Then
            Return TxtError
        Else
            wFilt = "C11Fac = " & p11Fac
            wr = Dt11a.Select(wFilt)
            If wr.Count > 0 Then
                Existe = True
                HayError = False
                TxtError = ""
                For i As Integer = 0 To wr.Count - 1
                    CargarRegistro(wr(i))
                    SavC11Mov += C11Mov
                Next
            End If
            Return TxtError
        End If
    End Function
    ''' <summary>
    ''' Recomputes a document's payment total, last payment date and balance from its Clt12a rows;
    ''' C11Net 112 with payments -50 and -12 sets C11Mov -62 and C11Sal 50. The inner join means a
    ''' document with no Clt12a rows is left unchanged; EliminarPagosDeClt11a resets that state
    ''' instead.
    ''' </summary>
    Public Sub ActualizarPagosEnClt11a(p11Ide As Integer)
        'Se usa posterior a los procesos de pago en clt12a
        strTabla = "Update a set C11Mov = b.C12MonT, " _
& "C11UPag = b.C12FehT, C11Sal = (C11Net + b.C12Mont) " _
& "from Clt11a a Inner join (select C12Id11, Sum(C12Mon) as C12MonT, " _
& "Max(C12Feh) as C12FehT " _
& "From   Clt12a " _
& "where  C12Id11 = " & p11Ide _
& " group by C12Id11) b on C12Id11 = C11Ide " _
& "Where a.C11Ide = " & p11Ide
        strValores = ""
        strFiltro = ""
        ModificarInterno()
    End Sub
    ''' <summary>
    ''' Copies the voucher ID from Con17Det onto documents still without one, dated up to pFecha,
    ''' matching C17Ref to C11Ide with the same company and date. Documents with no matching detail
    ''' keep C11Cpb 0 and are picked up again by Lee_Para_Asientos_Contables.
    ''' </summary>
    Public Sub Coloca_Comprobante_En_Clt11a(pFecha As String)
        strTabla = "Update a Set C11Cpb = C17IdeCpb " _
        & "From " & tCon17d & "b Inner join " & tClt11a & "a on a.C11Ide = C17Ref and " _
        & "a.C11Cia = C17Cia and a.C11Feh = C17Feh Where a.C11Cpb = 0 and C11Feh <= '" _
        & TextoSql(pFecha) & "' "
        strValores = ""
        strFiltro = ""
        ModificarInterno()
    End Sub
    ''' <summary>
    ''' Fills C11FehE in every Dt11a row; it needs a result that has a C11FehE column, such as
    ''' LeeReg's, and a C11Feh value that reads as a date.
    ''' </summary>
    Public Sub Edita_La_Fecha_Emi()
        Dim wfh As DateTime
        For Each dr As DataRow In Dt11a.Rows
            wfh = dr("C11Feh")
            dr("C11FehE") = String.Format("{0:MMM-dd-yyyy}", wfh)
        Next
        Dt11a.AcceptChanges()
    End Sub
    ''' <summary>
    ''' Resets a document to having no payments: net goes back to C11Bru plus C11Iva, the balance
    ''' equals net, and the last payment date is blank. Clt12a rows are not touched here.
    ''' </summary>
    Public Sub EliminarPagosDeClt11a(p11Ide As Integer)
        'Borra todos los Pagos a la Factura
        strTabla = "update clt11a set " _
        & "c11net=(C11Bru + C11Iva), " _
        & "C11Mov=0, " _
        & "c11Sal=(C11Bru + C11Iva), " _
        & "C11Upag = ' ' " _
        & "Where C11Ide = " & p11Ide
        strValores = ""
        strFiltro = ""
        ModificarInterno()
    End Sub
    ''' <summary>
    ''' Stamps the current user's trimmed name, cut to 20 characters, and G00Hoy as the modification
    ''' date; GrabaReg and ModificarReg both call it before building their values.
    ''' </summary>
    Public Sub PonAuditoria()
        C11User = SegSagu.Wp03a.P03aNombre.Trim
        If C11User.Length > 20 Then
            C11User = C11User.Substring(0, 20)
        End If
        C11FMod = ClinDTMem.wg00.G00Hoy
    End Sub
    ''' <summary>
    ''' Doubles single quotes so the text can sit inside a quoted SQL literal.
    ''' </summary>
    Private Function TextoSql(ByVal pTexto As String) As String
        Return Replace(pTexto, "'", "''")
    End Function
End Class
