' Keeps one purchase-planning row of the ORC21 table in public fields and builds SQL text for the
' Conex layer to read, insert, delete or compute such rows. LeeReg filters and joins ORC21 with
' the type, line and subline name tables, keeps the result in Dt21p and loads its first row
' through CargarRegistro. GrabaReg stamps the audit fields and then inserts the current field
' values, while EliminaReg deletes either by a filter the caller placed in strFiltro or by one
' built from the key fields. Calculo_Min_Max takes a ClOrc11 header and returns, in Dt21p, one
' candidate row per product, built from stock, open orders, suggested quantities and sales history
' for its date range. The constructor must run first because it sets the table names every query
' uses.
Imports SaguFact
Imports SaguFact.SegSagu
Imports SaguFact.FacDtMem
Imports System.Globalization
''' <summary>
''' The public O21 fields are both the input keys that the filters read and the output that
''' CargarRegistro fills, so they carry over from one call to the next.
''' </summary>
Public Class ClOrc21
    '''<resumen>
    ''' Plandificacion de Compras
    '''</resumen>
    ''' Visibles
    Public wwOc11 As ClOrc11 = Nothing, strTabla As String, strCampos As String, strValores As String, strFiltro As String, strOrden As String, strLibre As String
    Public MasFiltro As String = ""
    ''' <summary>
    ''' Dt21p holds the last result of LeeReg or Calculo_Min_Max and is replaced by each of those
    ''' calls.
    ''' </summary>
    Public Dt21p As DataTable = Nothing, dr As DataRow
    ''' <summary>
    ''' Only Existe and IOerror are set here: Existe by the two read methods, IOerror by the return
    ''' value of the write and delete calls.
    ''' </summary>
    Public Existe As Boolean = False, IOerror As Boolean = False, HayError As Boolean = False, TxtError As String = ""
    Dim PrgTitulo As String = "ClOrc21: Planificacion de Compras "

    ''' Campos Generales 
    Public O21Cia As Integer = 0, O21Tip As Integer = 0, O21Cod As Integer = 0, O21Prv As Integer = 0, O21Fab As String = " ", O21Lin As Integer = 0, O21Sub As Integer = 0, O21Orden As String = " ", O21CosB As Decimal = 0, O21CosD As Decimal = 0, O21Cpa As String = " ", O21Pvd As String = " ", O21Cop As Decimal = 0, O21CopD As Decimal = 0, O21CopF As String = " ", O21Meses As Integer = 0, O21CanVta As Integer = 0, O21CanFal As Integer = 0, O21CanVir As Integer = 0, O21CanFac As Integer = 0, O21CanFMi As Integer = 0, O21PrmVta As Decimal = 0, O21PrmFac As Decimal = 0, O21ExiHoy As Integer = 0, O21ExiPed As Integer = 0, O21ExiSug As Integer = 0, O21ExiVir As Integer = 0, O21CanMin As Integer = 0, O21CanMax As Integer = 0, O21CanSug As Integer = 0, O21FCal As String = " ", O21User As String = " "
    Public I10Nam As String = "", I11Nam As String = "", I12Nam As String = ""
    Public NamOrden As String = ""

    ''' Nombres de Tablas 
    Dim tI10Tip, tI11Lin, tI12Sli, tI21Fab, tI22Exi, tI28Exm, tORC11, tORC21, tORC22, tORC42 As String
    Public Sub New()
        tI10Tip = "Inv10Tip " : tI11Lin = "Inv11Lin " : tI12Sli = "Inv12Sli "
        tI21Fab = "Inv21Fab " : tI22Exi = "Inv22Exi " : tI28Exm = "Inv28Exm "
        tORC11 = "ORC11 " : tORC21 = "ORC21 " : tORC22 = "ORC22 " : tORC42 = "ORC42Mov "
        ' When parCualMotor is 3, every table name gets the P01LInvD value and a dot in front of
        ' it.
        If Conex.parCualMotor = 3 Then
            tORC11 = SegSagu.Wp01a.P01LInvD & "." & tORC11
            tORC21 = SegSagu.Wp01a.P01LInvD & "." & tORC21
            tORC22 = SegSagu.Wp01a.P01LInvD & "." & tORC22
            tORC42 = SegSagu.Wp01a.P01LInvD & "." & tORC42
            tI10Tip = SegSagu.Wp01a.P01LInvD & "." & tI10Tip
            tI11Lin = SegSagu.Wp01a.P01LInvD & "." & tI11Lin
            tI12Sli = SegSagu.Wp01a.P01LInvD & "." & tI12Sli
            tI21Fab = SegSagu.Wp01a.P01LInvD & "." & tI21Fab
            tI22Exi = SegSagu.Wp01a.P01LInvD & "." & tI22Exi
            tI28Exm = SegSagu.Wp01a.P01LInvD & "." & tI28Exm
        End If
        ' Starting strFiltro as an empty string lets the Length check in EliminaReg run on a new
        ' instance without hitting Nothing.
        strTabla = ""
        strFiltro = ""
    End Sub
    Public Sub LeeReg()
        ' The left joins keep ORC21 rows that have no matching name row, and the subline table is
        ' matched on both line and subline.
        strTabla = tORC21 & "a Left Join " & tI10Tip & "b On I10Tip = O21Tip Left Join " & tI11Lin & "c On I11Lin = O21Lin Left Join " & tI12Sli & "d On I12Lin = O21Lin And I12Sub = O21Sub "
        strCampos = "a.*,  
                    Trim(I10Nam) as I10Nam , Trim(I11Nam) as I11Nam, Trim(I12Nam) as I12Nam  "
        ' The company comes from ww01a.I01Cia rather than from O21Cia.
        strFiltro = "O21Cia = " & FacDTMem.ww01a.I01Cia
        If O21Tip > 0 Then strFiltro += " and O21Tip = " & O21Tip
        ''Buscar un Producto o Servicio Especifico
        If O21Cod > 0 Then
            strFiltro += " and O21Cod = " & O21Cod
            If O21Prv > 0 Then strFiltro += " and O21Prv = " & O21Prv
            ' O21Orden defaults to " ", whose length is 1, so unless the caller sets it to "" the
            ' query requires O21Orden = ' '.
            If O21Orden.Length > 0 Then strFiltro += " and O21Orden = '" & Replace(O21Orden, "'", "''") & "' "
        Else
            ''Buscar un Producto o Servicio Especifico Por Linea Para un Pedido Especifico
            If O21Lin > 0 Then
                If O21Sub = 0 Then
                    strFiltro += " and O21Lin >= " & O21Lin
                Else
                    strFiltro += " and O21Lin = " & O21Lin & " and O21Sub = " & O21Sub
                End If
                If O21Orden.Length > 0 Then strFiltro += " and O21Orden = '" & Replace(O21Orden, "'", "''") & "' "
            End If
        End If
        strOrden = "Order By O21Cia, O21Tip, O21Lin, O21Sub, O21Cod, O21Prv, O21Orden "

        ' Only the first row is copied into the fields, and the rest stay in Dt21p for the caller.
        Existe = False : Dt21p = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt21p.Rows.Count > 0 Then Existe = True : CargarRegistro(Dt21p.Rows(0))
        strFiltro = ""
    End Sub
    Public Sub CargarRegistro(ByRef wr As DataRow)


        ''Informacion Obligatoria 
        O21Cia = wr("O21Cia") : O21Tip = wr("O21Tip") : O21Cod = wr("O21Cod") : O21Prv = wr("O21Prv") : O21Fab = wr("O21Fab") : O21Lin = wr("O21Lin") : O21Sub = wr("O21Sub") : O21Orden = wr("O21Orden")
        ''Demas campos 
        O21CosB = wr("O21CosB") : O21CosD = wr("O21CosD") : O21Cpa = wr("O21Cpa") : O21Pvd = wr("O21Pvd") : O21Cop = wr("O21Cop") : O21CopD = wr("O21CopD") : O21CopF = wr("O21CopF") : O21Meses = wr("O21Meses") : O21CanVta = wr("O21CanVta") : O21CanFal = wr("O21CanFal") : O21CanVir = wr("O21CanVir") : O21CanFac = wr("O21CanFac") : O21CanFMi = wr("O21CanFMi") : O21PrmVta = wr("O21PrmVta") : O21PrmFac = wr("O21PrmFac") : O21ExiHoy = wr("O21ExiHoy") : O21ExiPed = wr("O21ExiPed") : O21ExiSug = wr("O21ExiSug") : O21ExiVir = wr("O21ExiVir") : O21CanMin = wr("O21CanMin") : O21CanMax = wr("O21CanMax") : O21CanSug = wr("O21CanSug") : O21FCal = wr("O21FCal") : O21User = wr("O21User")
        ' The name columns exist only in rows that come from the LeeReg join; rows from
        ' Calculo_Min_Max lack them and fall back to " ".
        Try : I10Nam = wr("I10Nam") : Catch ex As Exception : I10Nam = " " : End Try
        Try : I11Nam = wr("I11Nam") : Catch ex As Exception : I11Nam = " " : End Try
        Try : I12Nam = wr("I12Nam") : Catch ex As Exception : I12Nam = " " : End Try
    End Sub
    Public Sub GrabaReg()
        ' This runs first so that the inserted O21FCal and O21User reflect this save.
        Pon_Auditoria()
        strTabla = tORC21
        strCampos = "(O21CIA, O21TIP, O21COD, O21PRV, 
                    O21FAB, O21Lin, O21Sub, O21Orden, 
                    O21COSB, O21COSD, O21CPA, O21PVD, 
                    O21Cop, O21CopD, O21CopF, 
                    O21Meses, O21CanVta, O21CanFal, O21CanVir, 
                    O21CanFac, O21CanFMi, O21PrmVta, O21PrmFac, 
                    O21ExiHoy, O21ExiPed, O21ExiSug, O21ExiVir, 
                    O21CanMin, O21CanMax, O21CanSug, 
                    O21FCAL, O21User)"
        ' The values must follow the column list above position by position, and embedded quotes
        ' are doubled inside each quoted text value.
        strValores = "(" & O21Cia & ", " & O21Tip & ", " & O21Cod & ", " & O21Prv & ", '" & Replace(O21Fab, "'", "''") & "', " & O21Lin & ", " & O21Sub & ", '" & Replace(O21Orden, "'", "''") & "', " & NumSql(O21CosB) & ", " & NumSql(O21CosD) &
                    ", '" & Replace(O21Cpa, "'", "''") & "', '" & Replace(O21Pvd, "'", "''") & "', " & NumSql(O21Cop) & ", " & NumSql(O21CopD) & ", '" & Replace(O21CopF, "'", "''") & "', " & O21Meses & ", " & O21CanVta & ", " & O21CanFal & ", " & O21CanVir &
                     ", " & O21CanFac & ", " & O21CanFMi & ", " & NumSql(O21PrmVta) & ", " & NumSql(O21PrmFac) & ", " & O21ExiHoy & ", " & O21ExiPed & ", " & O21ExiSug & ", " & O21ExiVir &
                     ", " & O21CanMin & ", " & O21CanMax & ", " & O21CanSug & ", '" & Replace(O21FCal, "'", "''") & "', '" & Replace(O21User, "'", "''") & "')"
        ' Decimals are written with the invariant culture, so they always use a dot and fields
        ' are joined with SQL commas directly; quoted text fields are stored as typed.

        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)

    End Sub
    Public Sub EliminaReg()
        IOerror = False
        strTabla = tORC21
        ' An existing strFiltro is reused as it stands. LeeReg and EliminaReg clear it when done,
        ' so it only holds a filter the caller set.
        If strFiltro.Length < 1 Then
            ' O21Cod and O21Prv are not part of this filter; for example, Tip = 2 with Lin 0, Sub
            ' 0 and Orden "" gives "O21Cia = c and O21Tip = 2 ", which matches every product of
            ' that type.
            strFiltro = "O21Cia = " & O21Cia
            If O21Tip > 0 Then strFiltro += " and O21Tip = " & O21Tip
            If O21Lin > 0 Then strFiltro += " and O21Lin = " & O21Lin
            If O21Sub > 0 Then strFiltro += " and O21Sub = " & O21Sub
            If O21Orden.Length > 0 Then strFiltro += " and O21Orden = '" & Replace(O21Orden, "'", "''") & "'"
            strFiltro += " "
        End If

        IOerror = Conex.DeltDatos(strTabla, strFiltro)
        ' Clearing the filter keeps it from applying to a later delete.
        strFiltro = ""

    End Sub

    Public Sub Calculo_Min_Max(ByRef pOc11 As ClOrc11)
        ' The header stays in wwOc11 after the call, and its dates, company, type and line drive
        ' the query.
        wwOc11 = pOc11
        strLibre = ""
        ' The four CTEs total stock across five columns, order quantities where O42St1 = 0,
        ' suggested quantities, and the Ce4+Ce5 and It4+It5 sales columns for months whose
        ' I28FinMes falls between FechaDes and FechaHas inclusive.
        strLibre += "With I22TotExi " & vbTab & "As(Select I22Cia, I22Tip, I22Cod, I22Prv, Sum(I22Ex1+I22Ex2+I22ex3+I22Ex7+I22Ex9) as O21ExiHoy " &
            "From " & tI22Exi & "Group by  I22Cia, I22Tip, I22Cod, I22Prv), O42CanPed " & vbTab & "As(Select O42Cia, O42Tip, O42Cod, O42Prv, Sum(O42Can1) as O21ExiPed " &
            "From " & tORC42 & "Where O42St1=0 Group by  O42Cia, O42Tip, O42Cod, O42Prv), O22CanSug " & vbTab & "As(Select O22Cia, O22Tip, O22Cod, O22Prv, Sum(O22CanPed) as O21ExiSug " &
            "From " & tORC22 & "Group by  O22Cia, O22Tip, O22Cod, O22Prv), I28VtaHis " & vbTab & "As(Select I28Cia, I28Tip, I28Cod, I28Prv, Sum(I28Ce4+I28Ce5) as O21CanVta, Sum(I28It4+I28It5) as O21CanFac " &
            "From " & tI28Exm & "Where I28FinMes >= '" & Replace(wwOc11.FechaDes, "'", "''") & "' " &
            "and I28FinMes <= '" & Replace(wwOc11.FechaHas, "'", "''") & "' Group by  I28Cia, I28Tip, I28Cod, I28Prv) "

        ' Columns are aliased to ORC21 names so that the rows fit CargarRegistro and the insert.
        ' O21ExiVir is the sum of stock, orders and suggestions; for example, 10 + 5 + 0 gives 15.
        ' Minimum, maximum and suggested quantities are returned as 0.
        strLibre += "Select O11Cia as O21Cia, O11Tip as O21Tip, I21Cod as O21Cod, I21Prv as O21Prv, I21Fab as O21Fab, O11Lin as O21Lin, I21Sln as O21Sub, " &
                    "O11Orden as O21Orden, I21Cos as O21CosB, I21Cus as O21CosD, I21Cpa as O21Cpa, I21Pvd as O21PVD, I21Cop as O21Cop, I21CopD as O21CopD, I21CopF as O21CopF, O11Meses as O21Meses, " &
                    "Coalesce(h.O21CanVta, 0) as O21CanVta, 0 as O21CanFal, 0 as O21CanVir, Coalesce(h.O21CanFac, 0) as O21CanFac, 0 as O21CanFmi, " &
                    "0 as O21PrmVta, 0 as O21PrmFac, Coalesce(e.O21ExiHoy, 0) as O21ExiHoy, Coalesce(p.O21ExiPed, 0) as O21ExiPed, Coalesce(q.O21ExiSug, 0) as O21ExiSug, " &
                    "(Coalesce(e.O21ExiHoy, 0)+Coalesce(p.O21ExiPed, 0)+Coalesce(q.O21ExiSug, 0)) as O21ExiVir, 0 as O21CanMin, 0 as O21CanMax, 0 as O21CanSug, " &
                    "'" & Replace(FacDTMem.ww00a.I00Hoy, "'", "''") & "' as O21FCal, 'SAGU' as O21User "

        strLibre += "From " & tORC11 & "a "
        ' Only product rows with I21Sor = 0 are joined, and a header with no products still yields
        ' one row whose product columns are null.
        strLibre += "Left Join " & tI21Fab & "b On I21Cia = O11Cia and I21Tip=O11Tip and I21Lin=O11Lin and I21Sor=0 "

        ' Products with no stock, order, suggestion or sales rows get 0 through the Coalesce calls
        ' above.
        strLibre += "Left Join I22TotExi e On e.I22Cia = b.I21Cia And e.I22Tip = b.I21Tip And e.I22Cod = b.I21Cod And e.I22Prv = b.I21Prv "
        strLibre += "Left Join O42CanPed p On p.O42Cia = b.I21Cia and p.O42Tip = b.I21Tip and p.O42Cod = b.I21Cod  and p.O42Prv = b.I21Prv "
        strLibre += "Left Join O22CanSug q On q.O22Cia = b.I21Cia and q.O22Tip = b.I21Tip and q.O22Cod = b.I21Cod  and q.O22Prv = b.I21Prv "
        strLibre += "Left Join I28VtaHis h On h.I28Cia = b.I21Cia and h.I28Tip = b.I21Tip and h.I28Cod = b.I21Cod  and h.I28Prv = b.I21Prv "
        ' Company and type are always required, and the line is added only when it is positive.
        strLibre += "Where O11Cia = " & wwOc11.O11Cia & " and O11Tip = " & wwOc11.O11Tip
        If wwOc11.O11Lin > 0 Then strLibre += " and O11Lin = " & wwOc11.O11Lin
        strLibre += " Order by O11Cia, O11Tip, O11Lin, I21Sln, I21Fab "

        ' The result is neither loaded into the fields nor written here.
        Existe = False : Dt21p = Conex.LeerLibre(strLibre) : If Dt21p.Rows.Count > 0 Then Existe = True
    End Sub
    Private Function NumSql(ByVal d As Decimal) As String
        ' The invariant culture keeps a dot as the decimal separator regardless of the machine's
        ' regional settings.
        Return d.ToString(CultureInfo.InvariantCulture)
    End Function
    Private Sub Pon_Auditoria()
        O21FCal = FacDTMem.ww00a.I00Hoy
        O21User = SegSagu.Wp03a.P03aNombre.Trim
        ' The user name is cut to its first 20 characters, for example a 25-character name keeps
        ' characters 1 to 20.
        If O21User.Length > 20 Then O21User = O21User.Substring(0, 20)
    End Sub

End Class
