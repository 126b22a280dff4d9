' Reads, inserts, updates and deletes price-list rows (Inv52Lpr) for inventory items, joined to
' the item, product and optional name tables, and holds one record in public fields. A read
' (Lee_PVP_21 or Lee_PVP_52) builds the SQL pieces, fills Dt52 through Conex, loads the first row
' into the I21/I20 fields and sets Existe after checking for a matching price row. The caller then
' chooses Graba_Reg52 or Modifica_Reg52_Todo; both call PonAuditoria, which copies item fields
' read earlier, so a read should come first. Lee_PVP_52_ModUSD and Incremento_Porcentual work as a
' pair: the first previews a bulk USD change and leaves its WHERE clause in strFiltro, and the
' second reuses it.
Option Explicit On 
Imports System.Data.SqlClient
Imports SaguFact

Public Class ClInv52l
    ''' <summary>
    ''' SQL fragments shared by every method and handed to Conex. Each call overwrites them, so
    ''' their contents only reflect the most recent operation.
    ''' </summary>
    Public strTabla As String = ""
    Public strCampos As String = ""
    Public strFiltro As String = ""
    Public strValores As String = ""
    Public strOrden As String = ""
    Public StrLibre As String = ""
    ''' <summary>
    ''' Result of the last read. Only row 0 is loaded into the fields, but the caller can still walk
    ''' all rows.
    ''' </summary>
    Public Dt52 As DataTable = Nothing
    Public dr As DataRow = Nothing
    Public wr() As DataRow = Nothing

    ''' <summary>
    ''' Each flag adds one optional left join and its name column to Lee_PVP_21. Lee_PVP_52 honours
    ''' only Con_Tipo, Con_Line and Con_SubL.
    ''' </summary>
    Public Con_51Na As Boolean = False
    Public Con_Tipo As Boolean = False
    Public Con_Prov As Boolean = False
    Public Con_Line As Boolean = False
    Public Con_SubL As Boolean = False
    ''' <summary>
    ''' Reset to False at the start of each read and set by VerSi_Existe_52. It stays False when the
    ''' read returns no rows.
    ''' </summary>
    Public Existe As Boolean = False

    ''' <summary>
    ''' Receives the value returned by the Conex write, update and delete calls.
    ''' </summary>
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    Public TxtError As String = ""
    Public PrgTitulo As String = " ClInv52l - Lista de Precio "
    '------------------------------------------------------ Datos Item
    Public I21Cia As Integer = 0
    Public I21Tip As Integer = 0
    Public I21Cod As Integer = 0
    Public I21Prv As Integer = 0
    Public I21Fab As String = ""
    Public I21Sor As Integer = 0
    Public I21Tec As String = ""

    '------------------------------------------------------ Datos precio
    Public I52Cia As Integer = 0
    ''' <summary>
    ''' Price-list number, used in the joins and filters. VerSi_Existe_52 replaces 0 with the
    ''' default list from FacDTMem.ww04p.
    ''' </summary>
    Public I52Nro As Integer = 1
    Public I52Tip As Integer = 0
    Public I52Cod As Integer = 0
    Public I52Prv As Integer = 0
    Public I52USD As Decimal = 0                            '--       Precio inicial del producto
    Public I52USDf As Decimal = 0                           '--       Ultimo costo en Bs del Producto
    Public I52Tasa As Decimal = 0                           '--       Tasa cambiaria
    Public I52PVP As Decimal = 0                            '--       Precio mas iva
    Public I52Dcp As Decimal = 0                            '--(0)    Margen bruto general
    Public I52Dcp1 As Decimal = 0                           '--       Margen bruto por tipo
    Public I52Dcp2 As Decimal = 0                           '--       Margen bruto por linea
    Public I52Dcp3 As Decimal = 0                           '--       Margen bruto por item
    Public I52Dcp4 As Decimal = 0
    Public I52Dcp5 As Decimal = 0
    Public I52Dcp6 As Decimal = 0
    Public I52Dcp7 As Decimal = 0
    Public I52Dcp8 As Decimal = 0
    Public I52Dcp9 As Decimal = 0
    Public I52Dcc As Decimal = 0                            '--(0)    Margen bruto costo
    Public I52Dcc1 As Decimal = 0                           '--       Tipo costo
    Public I52Dcc2 As Decimal = 0                           '--       Linea costo
    Public I52Dcc3 As Decimal = 0
    Public I52Dcc4 As Decimal = 0
    Public I52Dcc5 As Decimal = 0
    Public I52Dcc6 As Decimal = 0
    Public I52Dcc7 As Decimal = 0
    Public I52Dcc8 As Decimal = 0
    Public I52Dcc9 As Decimal = 0
    Public I52Tdd As Integer = 1                            '--(3)    Tipo de descuento promocional
    Public I52Imp As Decimal = 0                            '--(0)    Monto de descuento
    Public I52Imt As Integer = 3                            '--(3)    Tipo de item exento, excluido, regular
    Public I52FehC As String = ""
    Public I52ClaN As String = ""
    Public I52Hora As String = ""
    Public I52Fab As String = ""
    Public I52Lin As Integer = 0
    Public I52Sln As Integer = 0
    Public I52FehM As String = ""
    Public I52Uso As String = ""
    Public I52FehV As String = ""
    Public I52Tdc As String = " "
    Public I52Mdc As Decimal = 0

    Public I51Nam As String = ""
    Public I10Nam As String = ""
    Public I11Nam As String = ""
    Public I12Nam As String = ""
    Public I20Nam As String = ""
    Public E10Nam As String = ""
    Public I20Lin As Integer = 0
    Public I20Sln As Integer = 0
    Public I20Fx2 As Integer = 0
    ''' <summary>
    ''' The trailing space lets an alias or the next clause be appended directly, e.g. "Inv21Fab " +
    ''' "a " gives "Inv21Fab a ".
    ''' </summary>
    Dim tInv10Tip As String = "Inv10Tip "
    Dim tInv11Lin As String = "Inv11Lin "
    Dim tInv12Sli As String = "Inv12Sli "
    Dim tInv20Prd As String = "Inv20Prd "
    Dim tInv21Fab As String = "Inv21Fab "
    Dim tInv22Exi As String = "Inv22Exi "
    Dim tInv51Lpr As String = "Inv51Lpr "
    Dim tInv52Lpr As String = "Inv52Lpr "
    Dim tCxP10Prv As String = "CxP10Prv "

    ''' <summary>
    ''' A multiplier, not a percentage: 1.1 raises prices by 10%. Incremento_Porcentual uses it as
    ''' it stands, so set it first or let Lee_PVP_52_ModUSD apply its default.
    ''' </summary>
    Public PorcIncr As Decimal = 0

    Public Sub New()

        ' With engine 3 each table name gets a qualifier prefix, e.g. "<P01LInvD>.Inv21Fab ".
        ' CxP10Prv takes its prefix from the payables setting instead.
        If parCualMotor = 3 Then
            tInv10Tip = SegSagu.Wp01a.P01LInvD.Trim + "." + tInv10Tip
            tInv11Lin = SegSagu.Wp01a.P01LInvD.Trim + "." + tInv11Lin
            tInv12Sli = SegSagu.Wp01a.P01LInvD.Trim + "." + tInv12Sli
            tInv20Prd = SegSagu.Wp01a.P01LInvD.Trim + "." + tInv20Prd
            tInv21Fab = SegSagu.Wp01a.P01LInvD.Trim + "." + tInv21Fab
            tInv22Exi = SegSagu.Wp01a.P01LInvD.Trim + "." + tInv22Exi
            tInv51Lpr = SegSagu.Wp01a.P01LInvD.Trim + "." + tInv51Lpr
            tInv52Lpr = SegSagu.Wp01a.P01LInvD.Trim + "." + tInv52Lpr
            tCxP10Prv = SegSagu.Wp01a.P01LCxpD.Trim + "." + tCxP10Prv
        End If
    End Sub

    ''' <summary>
    ''' Item-driven read: every matching Inv21Fab row is returned, whether or not it has a price in
    ''' list I52Nro.
    ''' </summary>
    Public Sub Lee_PVP_21()
        Dim strI10Nam As String = ", Trim(I10Nam) as I10Nam"
        Dim strI11Nam As String = ", Trim(I11Nam) as I11Nam"
        Dim strI12Nam As String = ", Trim(I12Nam) as I12Nam"
        Dim strI51Nam As String = ", Trim(I51Nam) as I51Nam"
        Dim strE10Nam As String = ", Trim(E10Nam) as E10Nam"
        Existe = False
        ' I52Nro is embedded in the join condition. A missing price row therefore shows up as null
        ' l.* columns, not as a missing item.
        strTabla = tInv21Fab + "a " _
                      + "Left Join " + tInv20Prd + "b on b.I20Cia = a.I21Cia and b.I20Tip = a.I21Tip and b.I20Cod = a.I21Cod " _
                      + "Left Join " + tInv52Lpr + "l on l.I52Cia = a.I21Cia and l.I52Tip = a.I21Tip and l.I52Cod = a.I21Cod  And l.I52Prv = a.I21Prv and l.I52Nro = " + I52Nro.ToString.Trim + " "

        ' When a flag is off, its name column is also dropped from strCampos. Selecting a column
        ' whose table was not joined would make the query fail.
        If Con_51Na = False Then
            strI51Nam = ""
        Else
            strTabla += "Left Join " + tInv51Lpr + "n on n.I51Cia = a.I21Cia and n.I51Nro = " + I52Nro.ToString.Trim + " "
        End If

        If Con_Tipo = False Then
            strI10Nam = ""
        Else
            strTabla += "Left Join " + tInv10Tip + "c on c.I10Tip = b.I20Tip "
        End If

        If Con_Line = False Then
            strI11Nam = ""
        Else
            strTabla += "Left Join " + tInv11Lin + "d on d.I11Lin = b.I20Lin "
        End If

        If Con_SubL = False Then
            strI12Nam = ""
        Else
            strTabla += "Left Join " + tInv12Sli + "e on e.I12Lin = b.I20Lin  and e.I12Sub = b.I20Sln "
        End If

        If Con_Prov = False Then
            strE10Nam = ""
        Else
            strTabla += "Left Join " + tCxP10Prv + "p on p.E10Cod = a.I21Prv "
        End If

        ' l.* brings in every Inv52Lpr column, which CargarRegistro_52 later reads by name.
        strCampos = "I21Cia, I21Tip, I21Cod, I21Prv, Trim(I21Fab) as I21Fab, I21Sor, Trim(I21Tec) as I21Tec, " _
                      + "b.I20Lin, b.I20Sln, b.I20Sit, Trim(b.I20Nam) as I20Nam, b.I20Fx2, " _
                      + "l.*" + strI51Nam + strI10Nam + strI11Nam + strI12Nam + strE10Nam

        ' Example: Cia 1, Tip 2, Cod 0, Fab " ab1 " gives "I21CIA=1 AND I21TIP=2 AND I21Fab =
        ' 'AB1' AND I21Sor = 0 ". I21Prv is only used together with a code, and Fab only when no
        ' code is given.
        strFiltro = "I21CIA=" + I21Cia.ToString
        If I21Tip > 0 Then
            strFiltro += " AND I21TIP=" + I21Tip.ToString
        End If
        If I21Cod > 0 Then
            strFiltro += " AND I21COD=" + I21Cod.ToString
            If I21Prv > 0 Then
                strFiltro += " AND I21Prv=" + I21Prv.ToString
            End If
        Else
            ' The field itself is overwritten with the trimmed, upper-case value.
            I21Fab = I21Fab.Trim.ToUpper
            If I21Fab.Length > 0 Then
                strFiltro += " AND I21Fab = '" + I21Fab.Replace("'", "''") + "'"
            End If
        End If

        strFiltro += " AND I21Sor = 0 "

        strOrden = "Order by I21Cia, I21Tip, I21Fab "
        Dt52 = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        ' Only the first row in I21Cia, I21Tip, I21Fab order is loaded. The item fields must be
        ' loaded before VerSi_Existe_52, because that method copies them into new price keys.
        If Dt52.Rows.Count > 0 Then
            CargarRegistro_21(Dt52.Rows(0))
            VerSi_Existe_52(Dt52.Rows(0))
        End If
    End Sub

    ''' <summary>
    ''' Price-driven read: only existing rows of list I52Nro are returned, so Existe ends True
    ''' whenever a row comes back.
    ''' </summary>
    Public Sub Lee_PVP_52()
        Dim strI10Nam As String = ", Trim(I10Nam) as I10Nam"
        Dim strI11Nam As String = ", Trim(I11Nam) as I11Nam"
        Dim strI12Nam As String = ", Trim(I12Nam) as I12Nam"

        Existe = False

        ' I21Sor = 0 sits in the join condition here, not in the WHERE clause, so price rows with
        ' no matching item still come back, with null I21 columns.
        strTabla = tInv52Lpr + "l " _
                              + "Left Join " + tInv20Prd + "b on b.I20Cia = l.I52Cia and b.I20Tip = l.I52Tip and b.I20Cod = l.I52Cod " _
                                  + "Left Join " + tInv21Fab + "a on a.I21Cia = l.I52Cia and a.I21Tip = l.I52Tip and a.I21Cod = l.I52Cod  And a.I21Prv = l.I52Prv and a.I21Sor = 0 "

        If Con_Tipo = False Then
            strI10Nam = ""
        Else
            strTabla += "Left Join " + tInv10Tip + "c on c.I10Tip = l.I52Tip "
        End If

        If Con_Line = False Then
            strI11Nam = ""
        Else
            strTabla += "Left Join " + tInv11Lin + "d on d.I11Lin = b.I20Lin "
        End If

        If Con_SubL = False Then
            strI12Nam = ""
        Else
            strTabla += "Left Join " + tInv12Sli + "e on e.I12Lin = b.I20Lin  and e.I12Sub = b.I20Sln "
        End If

        strCampos = "I21Cia, I21Tip, I21Cod, I21Prv, Trim(I21Fab) as I21Fab, I21Sor, Trim(I21Tec) as I21Tec, " _
                        + "b.I20Lin, b.I20Sln, b.I20Sit, Trim(b.I20Nam) as I20Nam, b.I20Fx2, " _
                        + "l.*" + strI10Nam + strI11Nam + strI12Nam

        ' Same pattern of optional Tip/Cod/Prv/Fab filters as Lee_PVP_21, applied to the I52
        ' columns.
        strFiltro = "I52CIA = " + I52Cia.ToString + " and l.I52Nro = " + I52Nro.ToString + " "
        If I52Tip > 0 Then
            strFiltro += " AND I52TIP = " + I52Tip.ToString
        End If
        If I52Cod > 0 Then
            strFiltro += " AND I52COD = " + I52Cod.ToString
            If I52Prv > 0 Then
                strFiltro += " AND I52Prv = " + I52Prv.ToString
            End If
        Else
            I52Fab = I52Fab.Trim.ToUpper
            If I52Fab.Length > 0 Then
                strFiltro += " AND I52Fab = '" + I52Fab.Replace("'", "''") + "'"
            End If
        End If
        strFiltro += " "

        strOrden = "Order by I52Cia, I52Tip, I52Cod, I52Prv, I52Nro "
        Dt52 = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt52.Rows.Count > 0 Then
            CargarRegistro_21(Dt52.Rows(0))
            VerSi_Existe_52(Dt52.Rows(0))
        End If
    End Sub

    ''' <summary>
    ''' Decides between a new and an existing price row by checking whether the joined I52Cia column
    ''' is null.
    ''' </summary>
    Private Sub VerSi_Existe_52(ByRef wr As DataRow)
        If IsDBNull(wr.Item("I52Cia")) Then
            Existe = False
            I52Cia = I21Cia
            ' On the new-row path the keys and dates come from the item and today. The amount and
            ' margin fields are left untouched, so they keep whatever the instance already held.
            If I52Nro = 0 Then
                I52Nro = FacDTMem.ww04p.I04LprN
            End If
            I52Tip = I21Tip
            I52Cod = I21Cod
            I52Prv = I21Prv
            I52FehC = FacDTMem.ww00a.I00Hoy
            I52Fab = I21Fab.Trim
            I52Lin = I20Lin
            I52Sln = I20Sln
            I52FehM = FacDTMem.ww00a.I00Hoy
            I52Uso = "F"
            I52FehV = FacDTMem.ww00a.I00Hoy
        Else
            ' On the existing-row path the whole price row is loaded.
            Existe = True
            CargarRegistro_52(wr)
        End If
    End Sub

    ''' <summary>
    ''' Builds a preview of a bulk USD price change and keeps its WHERE clause in strFiltro for
    ''' Incremento_Porcentual.
    ''' </summary>
    Public Sub Lee_PVP_52_ModUSD(pFiltro As String)
        If PorcIncr <= 0 Then
            PorcIncr = 1.1
        End If
        ' Decimal.ToString follows the current culture and may print "1,1". SQL needs "1.1".
        Dim strPorc As String = Replace(PorcIncr.ToString, ",", ".")
        ' Example: I52Usd 100 with factor 1.1 gives I52PVPNew 110 and I52Dif 10.
        StrLibre = "Select I52Cia, I52Nro, I52Tip, I52Cod, I52Prv, I52Lin, I52Sln, I52Usd, ((I52Usd * " + strPorc + ") - I52Usd) as I52Dif, (I52Usd * " + strPorc + ") as I52PVPNew, I52FehC, Trim(I21Fab) as I21Fab, Trim(I21Nam) as I21Nam " _
            + "From " + tInv52Lpr + "p " _
            + "Left Join " + tInv21Fab + "f on f.I21Cia = p.I52Cia and f.I21Tip = p.I52Tip and f.I21Cod = p.I52Cod  And f.I21Prv = p.I52Prv and f.I21Sor = 0 "

        ' pFiltro is appended right after "I52USD > 0" with no separator, so it must begin with "
        ' And ". I52Tip is always filtered, even when it is 0.
        strFiltro = "Where I52Cia = " + I52Cia.ToString + " And I52Nro = " + I52Nro.ToString + " And I52Tip = " + I52Tip.ToString + " And I52USD > 0" + pFiltro
        If I52Lin > 0 Then
            strFiltro += " And I52Lin = " + I52Lin.ToString
        End If
        StrLibre += strFiltro + " Order By I52Cia, I52Nro, I52Tip, I52Cod, I52Prv "
        Dt52 = Conex.LeerLibre(StrLibre)
    End Sub

    ''' <summary>
    ''' Applies PorcIncr to every row matched by the strFiltro left by Lee_PVP_52_ModUSD. The audit
    ''' fields are written too.
    ''' </summary>
    Public Sub Incremento_Porcentual()
        PonAuditoria()
        strValores = "Set I52USD = (I52USD * " + PorcIncr.ToString + "); I52FehC = '" + I52FehC + "'; I52ClaN = '" + I52ClaN.Replace("'", "''") + "'; I52Hora = '" + I52Hora + "' "
        ' The swap covers the text outside quotes only.
        strValores = Separadores(strValores)
        ' Relies on the table name's trailing space and on strFiltro starting with "Where".
        StrLibre = "Update " + tInv52Lpr + strValores + strFiltro

        strTabla = ""
        strValores = ""
        ' The complete statement goes in the first argument, with empty table and value arguments.
        IOerror = Conex.UpdaDatos(StrLibre, strTabla, strValores)
    End Sub

    ''' <summary>
    ''' Loads the item and name fields from a joined row. Null key columns become 0, and null text
    ''' columns become "" through ToString.
    ''' </summary>
    Public Sub CargarRegistro_21(ByRef wr As DataRow)
        I21Cia = If(IsDBNull(wr.Item("I21Cia")), 0, wr.Item("I21Cia"))
        I21Tip = If(IsDBNull(wr.Item("I21Tip")), 0, wr.Item("I21Tip"))
        I21Cod = If(IsDBNull(wr.Item("I21Cod")), 0, wr.Item("I21Cod"))
        I21Prv = If(IsDBNull(wr.Item("I21Prv")), 0, wr.Item("I21Prv"))
        I21Fab = wr.Item("I21Fab").ToString.Trim
        I21Sor = If(IsDBNull(wr.Item("I21Sor")), 0, wr.Item("I21Sor"))
        I21Tec = wr.Item("I21Tec").ToString.Trim
        ' Each name column may be absent, when its join was off, or null. Either case ends in the
        ' catch and leaves a single space.
        Try
            I10Nam = wr.Item("I10Nam").trim
        Catch ex As Exception
            I10Nam = " "
        End Try
        Try
            I11Nam = wr.Item("I11Nam").trim
        Catch ex As Exception
            I11Nam = " "
        End Try
        Try
            I12Nam = wr.Item("I12Nam").trim
        Catch ex As Exception
            I12Nam = " "
        End Try
        ' One Try covers all four product columns, so a failure on any of them resets all four,
        ' including the three numbers that follow it.
        Try
            I20Nam = wr.Item("I20Nam").trim
            I20Lin = wr.Item("I20Lin")
            I20Sln = wr.Item("I20Sln")
            I20Fx2 = wr.Item("I20Fx2")
        Catch ex As Exception
            I20Nam = " "
            I20Lin = 0
            I20Sln = 0
            I20Fx2 = 0
        End Try
        Try
            I51Nam = wr.Item("I51Nam").trim
        Catch ex As Exception
            I51Nam = " "
        End Try
        Try
            E10Nam = wr.Item("E10Nam").trim
        Catch ex As Exception
            E10Nam = " "
        End Try
    End Sub

    ''' <summary>
    ''' Converts each column implicitly with no null check, so every listed column must be non-null
    ''' in the row.
    ''' </summary>
    Public Sub CargarRegistro_52(ByRef wr As DataRow)
        I52Cia = wr.Item("I52Cia")
        I52Nro = wr.Item("I52Nro")
        I52Tip = wr.Item("I52Tip")
        I52Cod = wr.Item("I52Cod")
        I52Prv = wr.Item("I52Prv")
        I52USD = wr.Item("I52USD")
        I52USDf = wr.Item("I52USDf")
        I52Tasa = wr.Item("I52Tasa")
        I52PVP = wr.Item("I52Pvp")
        I52Dcp = wr.Item("I52Dcp")
        I52Dcp1 = wr.Item("I52Dcp1")
        I52Dcp2 = wr.Item("I52Dcp2")
        I52Dcp3 = wr.Item("I52Dcp3")
        I52Dcp4 = wr.Item("I52Dcp4")
        I52Dcp5 = wr.Item("I52Dcp5")
        I52Dcp6 = wr.Item("I52Dcp6")
        I52Dcp7 = wr.Item("I52Dcp7")
        I52Dcp8 = wr.Item("I52Dcp8")
        I52Dcp9 = wr.Item("I52Dcp9")
        I52Dcc = wr.Item("I52Dcc")
        I52Dcc1 = wr.Item("I52Dcc1")
        I52Dcc2 = wr.Item("I52Dcc2")
        I52Dcc3 = wr.Item("I52Dcc3")
        I52Dcc4 = wr.Item("I52Dcc4")
        I52Dcc5 = wr.Item("I52Dcc5")
        I52Dcc6 = wr.Item("I52Dcc6")
        I52Dcc7 = wr.Item("I52Dcc7")
        I52Dcc8 = wr.Item("I52Dcc8")
        I52Dcc9 = wr.Item("I52Dcc9")
        I52Tdd = wr.Item("I52Tdd")
        I52Imp = wr.Item("I52Imp")
        I52Imt = wr.Item("I52Imt")
        I52FehC = wr.Item("I52FehC")
        I52ClaN = wr.Item("I52ClaN")
        I52Hora = wr.Item("I52Hora")
        I52Fab = wr.Item("I52Fab")
        I52Lin = wr.Item("I52Lin")
        I52Sln = wr.Item("I52Sln")
        I52FehM = wr.Item("I52FehM")
        I52Uso = wr.Item("I52Uso")
        I52FehV = wr.Item("I52FehV")
        I52Tdc = wr.Item("I52Tdc")
        I52Mdc = wr.Item("I52Mdc")
    End Sub

    ''' <summary>
    ''' Inserts the current fields as a new price row, stamping audit data and today's modified and
    ''' validity dates.
    ''' </summary>
    Public Sub Graba_Reg52()
        PonAuditoria()
        I52FehM = FacDTMem.ww00a.I00Hoy
        I52FehV = FacDTMem.ww00a.I00Hoy

        strTabla = tInv52Lpr
        strCampos = "(I52CIA , I52Nro , I52Tip , I52Cod, I52Prv, I52Usd , I52UsdF, I52Tasa, I52PVP, " _
                + "I52Dcp , I52Dcp1, I52Dcp2, I52Dcp3, I52Dcp4, I52Dcp5, I52Dcp6, I52Dcp7, I52Dcp8, I52Dcp9, " _
                + "I52Dcc , I52Dcc1, I52Dcc2, I52Dcc3, I52Dcc4, I52Dcc5, I52Dcc6, I52Dcc7, I52Dcc8, I52Dcc9, " _
                + "I52Tdd , I52Imp , I52Imt , I52FehC, I52ClaN, I52Hora, " _
                + "I52Fab , I52Lin , I52Sln , I52FehM, I52Uso , I52FehV, I52Tdc , I52Mdc)"
        ' Values use ";" as the separator and must stay in the same order as the 43 columns above.
        strValores = "(" + I52Cia.ToString + "; " + I52Nro.ToString + "; " + I52Tip.ToString + "; " + I52Cod.ToString + "; " + I52Prv.ToString + "; " + I52USD.ToString + "; " + I52USDf.ToString + "; " + I52Tasa.ToString + "; " + I52PVP.ToString + "; " _
                        + I52Dcp.ToString + "; " + I52Dcp1.ToString + "; " + I52Dcp2.ToString + "; " + I52Dcp3.ToString + "; " + I52Dcp4.ToString + "; " + I52Dcp5.ToString + "; " + I52Dcp6.ToString + "; " + I52Dcp7.ToString + "; " + I52Dcp8.ToString + "; " + I52Dcp9.ToString + "; " _
                        + I52Dcc.ToString + "; " + I52Dcc1.ToString + "; " + I52Dcc2.ToString + "; " + I52Dcc3.ToString + "; " + I52Dcc4.ToString + "; " + I52Dcc5.ToString + "; " + I52Dcc6.ToString + "; " + I52Dcc7.ToString + "; " + I52Dcc8.ToString + "; " + I52Dcc9.ToString + "; " _
                        + I52Tdd.ToString + "; " + I52Imp.ToString + "; " + I52Imt.ToString + "; '" + I52FehC + "'; '" + I52ClaN.Replace("'", "''") + "'; '" + I52Hora + "'; " _
                        + "'" + I52Fab.Replace("'", "''") + "'; " + I52Lin.ToString + "; " + I52Sln.ToString + "; '" + I52FehM.Replace("'", "''") + "'; '" + I52Uso.Replace("'", "''") + "'; '" + I52FehV.Replace("'", "''") + "'; " _
                        + "'" + I52Tdc.Replace("'", "''") + "'; " + I52Mdc.ToString + ")"
        ' Commas become dots and ";" become commas, outside quoted text only. Numbers use ToString in the current culture.
        strValores = Separadores(strValores)
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub

    ''' <summary>
    ''' Rewrites every non-key column of the current row. I52FehM and I52FehV are written as loaded,
    ''' not reset to today.
    ''' </summary>
    Public Sub Modifica_Reg52_Todo()
        PonAuditoria()
        strValores = "I52USD  = " + I52USD.ToString + "; I52USDf = " + I52USDf.ToString + "; I52Tasa = " + I52Tasa.ToString + "; I52PVP  = " + I52PVP.ToString + "; " _
                             + "I52Dcp  = " + I52Dcp.ToString + "; I52Dcp1 = " + I52Dcp1.ToString + "; I52Dcp2 = " + I52Dcp2.ToString + "; I52Dcp3 = " + I52Dcp3.ToString + "; I52Dcp4 = " + I52Dcp4.ToString + "; I52Dcp5 = " + I52Dcp5.ToString + "; I52Dcp6 = " + I52Dcp6.ToString + "; I52Dcp7 = " + I52Dcp7.ToString + "; I52Dcp8 = " + I52Dcp8.ToString + "; I52Dcp9 = " + I52Dcp9.ToString + "; " _
                             + "I52Dcc  = " + I52Dcc.ToString + "; I52Dcc1 = " + I52Dcc1.ToString + "; I52Dcc2 = " + I52Dcc2.ToString + "; I52Dcc3 = " + I52Dcc3.ToString + "; I52Dcc4 = " + I52Dcc4.ToString + "; I52Dcc5 = " + I52Dcc5.ToString + "; I52Dcc6 = " + I52Dcc6.ToString + "; I52Dcc7 = " + I52Dcc7.ToString + "; I52Dcc8 = " + I52Dcc8.ToString + "; I52Dcc9 = " + I52Dcc9.ToString + "; " _
                             + "I52Tdd  = " + I52Tdd.ToString + "; I52Imp  = " + I52Imp.ToString + "; I52Imt  = " + I52Imt.ToString + "; " _
                             + "I52FehC ='" + I52FehC + "'; I52ClaN ='" + I52ClaN.Replace("'", "''") + "'; I52Hora ='" + I52Hora + "'; " _
                             + "I52Fab  ='" + I52Fab.Replace("'", "''") + "'; I52Lin  = " + I52Lin.ToString + "; I52Sln  = " + I52Sln.ToString + "; " _
                             + "I52FehM ='" + I52FehM.Replace("'", "''") + "'; I52Uso  ='" + I52Uso.Replace("'", "''") + "'; I52FehV ='" + I52FehV.Replace("'", "''") + "'; " _
                             + "I52Tdc  ='" + I52Tdc.Replace("'", "''") + "'; I52Mdc  = " + I52Mdc.ToString
        Modifica_Reg52()
    End Sub

    ''' <summary>
    ''' Updates the row matched by all five key fields. A caller may set strValores itself, as
    ''' ";"-separated assignments, before calling.
    ''' </summary>
    Public Sub Modifica_Reg52()
        strTabla = tInv52Lpr

        strFiltro = "I52CIA = " + I52Cia.ToString + " AND I52Nro = " + I52Nro.ToString + " AND I52TIP = " + I52Tip.ToString + " AND I52COD = " + I52Cod.ToString + " AND I52PRV = " + I52Prv.ToString
        strValores = Separadores(strValores)
        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub

    Public Sub Elimina_Reg52()
        IOerror = False

        strTabla = tInv52Lpr

        ' Deletes by the same five-part key that Modifica_Reg52 uses.
        strFiltro = "I52CIA = " + I52Cia.ToString + " AND I52Nro = " + I52Nro.ToString + " AND I52TIP = " + I52Tip.ToString + " AND I52COD = " + I52Cod.ToString + " AND I52PRV = " + I52Prv.ToString
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
    End Sub
    ''' <summary>
    ''' Stamps date, user and time. It also copies Fab, Lin and Sln from the item fields loaded by
    ''' the last read.
    ''' </summary>
    Public Sub PonAuditoria()
        I52FehC = FacDTMem.ww00a.I00Hoy
        I52ClaN = SegSagu.Wp03a.P03aNombre.Trim
        ' Cuts the user name to its first 20 characters.
        If I52ClaN.Length > 20 Then
            I52ClaN = I52ClaN.Substring(0, 20)
        End If
        ' Dots, not commas, separate the time parts, and the value sits inside quotes, so
        ' Separadores leaves it unchanged.
        I52Hora = DateTime.Now.ToString("HH.mm.ss")
        I52Fab = I21Fab.Trim
        I52Lin = I20Lin
        I52Sln = I20Sln
    End Sub
End Class
