''' <summary>
''' Reads and writes rows of the INV32Mov internal product movement table. The public fields of
''' clInv32 mirror one row, the private Arma_ helpers turn them into table, column, filter and order
''' text, and SaguFact.Conex runs the SQL. Reads fill Dt32m, or Dt32g for cost layers, and most of
''' them copy the first row back into the fields through CargarRegistro, so the same fields serve
''' both as search criteria and as the current record. Writes build a values list from those fields,
''' either for one row or for each marked row of a clInv42 grid. RetornoIn3101a is a separate holder
''' for a key set and an error text.
''' </summary>
Public Class RetornoIn3101a
    Public SavCia As Integer
    Public SavAge As Integer
    Public SavDoc As Integer
    Public SavQue As Integer
    Public SavAut As Integer
    Public TxtError As String
End Class
Public Class clInv32
    '***********************************************************'
    '*   Tabla INV32Mov = Movimiento Interno de Productos     *'
    '***********************************************************'
    Private strTabla, strCampos, strValores, strFiltro, strOrden As String
    Private StrLibre As String = ""
    Private ww31h As clInv31 = Nothing
    Private ww42m As clInv42 = Nothing
    Public Dt32m As DataTable = Nothing  'DataSet muestra el DATAGRID
    Public Dt32g As DataTable = Nothing
    Private Dtw As DataTable
    Private wr As DataRow
    Public Consolidado As Boolean = False
    Public Existe As Boolean = False
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    Public TxtError As String = ""
    Public FechaDes As String = ""
    Public FechaHas As String = ""
    Public PrgTitulo As String = " ClInv32 - Mov. Interno de Productos (Detalle)"

    Public I32IDER, I32IDER1 As Integer
    Public I32Cia, I32Age, I32Doc, I32Que, I32Aut As Integer
    Public I32Feh As String = " "
    Public I32Trn As Integer
    Public I32Ag3, I32Clt, I32Ven As Integer

    Public I32Tip, I32Cod, I32Prv As Integer
    Public I32Fab As String = ""
    Public I32Ser As String = ""
    Public I32Vcm As String = ""
    Public I32Seq, I32Lin, I32Sln As Integer

    Public I32Can, I32Cos, I32Imp, I32Cus, I32ImpD As Decimal
    Public I32Cot, I32Imt As Decimal
    Public I32CotD, I32ImtD As Decimal
    Public I32Clc, I32St2 As Integer

    Public C01Cod As Integer
    Public C01NamL As String = " "
    Public I20Nam As String = " "
    Public I21Nam As String = " "
    Public I21Fab As String = " "

    Public I22Ex1 As Integer = 0
    Public I22Ubi As String = ""
    Public I22Ubi2 As String = ""
    Public I22Ubi3 As String = ""

    Public I32CanSum As Decimal = 0
    Public I32CanRes As Decimal = 0
    Public I32CanTot As Decimal = 0
    Public CualVer As String = "T"
    ''' <summary>
    ''' Each table name ends in a space so an alias or keyword can follow it directly, as in
    ''' "INV32Mov a".
    ''' </summary>
    Private tClt01a As String = "CLT01 "
    Private tInv02a As String = "INV02Age "
    Private tInv05t As String = "Inv05Trn "
    Private tInv20p As String = "Inv20Prd "
    Private tInv21f As String = "Inv21Fab "
    Private tInv22e As String = "Inv22Exi "
    Private tInv32m As String = "INV32Mov "

    Public Sub New()
        ' With engine 3 each name gets the P01LInvD text and a dot in front, so a prefix X turns
        ' INV32Mov into X.INV32Mov.
        If SaguFact.Conex.parCualMotor = 3 Then
            tClt01a = SaguFact.SegSagu.Wp01a.P01LInvD.Trim + "." + tClt01a
            tInv02a = SaguFact.SegSagu.Wp01a.P01LInvD.Trim + "." + tInv02a
            tInv05t = SaguFact.SegSagu.Wp01a.P01LInvD.Trim + "." + tInv05t
            tInv20p = SaguFact.SegSagu.Wp01a.P01LInvD.Trim + "." + tInv20p
            tInv21f = SaguFact.SegSagu.Wp01a.P01LInvD.Trim + "." + tInv21f
            tInv22e = SaguFact.SegSagu.Wp01a.P01LInvD.Trim + "." + tInv22e
            tInv32m = SaguFact.SegSagu.Wp01a.P01LInvD.Trim + "." + tInv32m
        End If

        ' The company comes from the session, and every composite filter and client query starts
        ' from it.
        I32Cia = SaguFact.FacDTMem.ww01a.I01Cia
        strFiltro = ""
    End Sub

    ''' <summary>
    ''' All four SQL pieces are rebuilt from the current fields before reading. After a read,
    ''' CargarRegistro has set I32IDER from the row, so a second call without resetting the fields
    ''' filters by that row's key.
    ''' </summary>
    Public Sub LeeReg()
        Existe = False
        Arma_Tabla()
        Arma_Campos()
        Arma_Filtro()
        Arma_Orden()
        Leer_Datos()
    End Sub

    Public Sub Lee_Can_Sep()
        Existe = False
        Arma_Tabla()
        Arma_Campos()
        Arma_Filtro()
        Arma_Orden()
        ' The UNION puts positive quantities in I32CanSum and negative ones in I32CanRes, so rows
        ' with I32Can = 0 appear in neither half. strOrden sorts the combined result.
        StrLibre = "Select " + strCampos.Trim + ", (I32Can) as I32CanSum, 0 as I32CanRes From " + strTabla + "Where " + strFiltro + " and I32Can > 0  UNION " +
                   "Select " + strCampos.Trim + ", 0 as I32CanSum, (I32Can) as I32CanRes From " + strTabla + "Where " + strFiltro + " and I32Can < 0 " + strOrden

        Dt32m = SaguFact.Conex.LeerLibre(StrLibre)
        If Dt32m.Rows.Count > 0 Then
            Existe = True
            CargarRegistro(Dt32m.Rows(0))
        End If

    End Sub

    ''' <summary>
    ''' Builds per client, document and product totals from three CTEs. For example, movements +5,
    ''' +3 and -2 give I32CanSum 8, I32CanRes -2 and I32CanTot 6.
    ''' </summary>
    Public Sub Lee_Can_Clt()
        Existe = False
        Dim sct1a As String = "a.I32Age, a.I32Ag3, "
        Dim sct1s As String = "a.I32Age, a.I32Ag3, "
        Dim sct2 As String = "x.I32Cia = a.I32Cia And x.I32Clt = a.I32Clt And x.I32Doc = a.I32Doc And x.I32Age = a.I32Age And x.I32Ag3 = a.I32Ag3 And x.I32Tip = a.I32Tip And x.I32Cod = a.I32Cod And x.I32Prv = a.I32Prv "
        ' Consolidado merges all agencies. The outer select shows 0 for both agency columns, the
        ' grouping and ordering leave them out, and the join template drops its two agency
        ' conditions.
        If Consolidado Then
            sct1a = "0 aS I32Age, 0 aS I32Ag3, "
            sct1s = " "
            sct2 = sct2.Replace("And x.I32Age = a.I32Age And x.I32Ag3 = a.I32Ag3 ", "")
        End If


        StrLibre = "WITH "
        '***********************************************************************************************************'
        Lee_Can_Clt1("I32Entradas", "I32CanSum", "WHERE I32Can > 0 ", strCampos)
        ' Lee_Can_Clt1 overwrites strCampos through ByRef, so strCampos serves as scratch text
        ' here. LeeReg rebuilds the field list before its next use.
        StrLibre += strCampos + ", "
        '***********************************************************************************************************'
        Lee_Can_Clt1("I32Salidas", "I32CanRes", "WHERE I32Can < 0 ", strCampos)
        StrLibre += strCampos + ", "
        '***********************************************************************************************************'
        Lee_Can_Clt1("I32Total", "I32CanTot", " ", strCampos)
        StrLibre += strCampos + " "
        '***********************************************************************************************************'
        StrLibre += "SELECT a.I32Cia, a.I32Clt, a.I32Doc, " + sct1a + "a.I32Tip, a.I32Cod, a.I32Prv, COALESCE(b.I32CanSum, 0) AS I32CanSum, COALESCE(c.I32CanRes, 0) AS I32CanRes, d.I32CanTot, I21Fab, I21Nam FROM " + tInv32m + "a "

        ' Each join reuses the sct2 template with its placeholder alias x. replaced by the CTE's
        ' alias.
        strCampos = "Left JOIN I32Entradas b ON " + sct2
        strCampos = strCampos.Replace("x.", "b.")
        StrLibre += strCampos

        strCampos = "Left JOIN I32Salidas c On " + sct2
        strCampos = strCampos.Replace("x.", "c.")
        StrLibre += strCampos

        strCampos = "LEFT JOIN I32Total d ON " + sct2
        strCampos = strCampos.Replace("x.", "d.")
        StrLibre += strCampos

        StrLibre += "LEFT JOIN " + tInv21f + "e On e.I21Cia = a.I32Cia And e.I21Tip = a.I32Tip And e.I21Cod = a.I32Cod And e.I21Prv = a.I32Prv And I21Sor = 0 "
        StrLibre &= "WHERE a.I32Cia = " & I32Cia
        ' A client of 0 selects every row with a positive client, so rows whose client is 0 never
        ' appear.
        If I32Clt = 0 Then
            StrLibre += " AND a.I32Clt > 0 "
        Else
            StrLibre &= " AND a.I32Clt = " & I32Clt
        End If

        ' Zero in any of these fields means the criterion is not applied.
        If I32Doc > 0 Then StrLibre &= " AND a.I32Doc = " & I32Doc
        If I32Age > 0 Then StrLibre &= " AND a.I32Age = " & I32Age
        If I32Ag3 > 0 Then StrLibre &= " AND a.I32Ag3 = " & I32Ag3
        If I32Tip > 0 Then StrLibre &= " AND a.I32Tip = " & I32Tip
        ' "C" keeps groups whose total nets to zero, such as +4 and -4. "P" keeps groups with a
        ' nonzero total. Any other value, such as the default "T", keeps all groups.
        If CualVer = "C" Then StrLibre += " AND I32CanTot = 0 "
        If CualVer = "P" Then StrLibre += " AND I32CanTot<> 0 "
        ' The outer select has no aggregate. Grouping by every selected column collapses the many
        ' movement rows of one key into a single line.
        StrLibre += " GROUP BY a.I32Cia, a.I32Clt, a.I32Doc," + sct1s + "a.I32Tip, a.I32Cod, a.I32Prv, I32CanSum, I32CanRes, I32CanTot, I21Fab, I21Nam "
        StrLibre += "ORDER BY a.I32Cia, a.I32Clt," + sct1s + "a.I32Tip, a.I32Cod, a.I32Prv"
        Dt32m = SaguFact.Conex.LeerLibre(StrLibre)
        ' Only Existe and Dt32m are set here. The fields are not loaded from any row.
        If Dt32m.Rows.Count > 0 Then Existe = True
    End Sub

    ''' <summary>
    ''' Returns, through pComando, one CTE named pTit1 that sums I32Can into pTit2 for rows matching
    ''' pWhere. Passing " " sums both signs. The CTE itself has no company filter; the outer WHERE
    ''' applies it.
    ''' </summary>
    Public Sub Lee_Can_Clt1(pTit1 As String, pTit2 As String, pWhere As String, ByRef pComando As String)
        Dim sct1 As String = " I32Age, I32Ag3, "
        If Consolidado Then
            sct1 = " "
        End If
        pComando = pTit1 + " AS (SELECT I32Cia, I32Clt, I32Doc," + sct1 + " I32Tip, I32Cod, I32Prv, SUM(I32Can) AS " + pTit2 +
            " From " + tInv32m + pWhere + " Group By I32Cia, I32Clt," + sct1 + "I32Doc, I32Tip, I32Cod, I32Prv)"
    End Sub

#Region "Ejecuta LEE en Tabla"
    Private Sub Leer_Datos()

        ' Only the first returned row is copied into the fields; the full result stays in Dt32m.
        Dt32m = SaguFact.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt32m.Rows.Count > 0 Then
            Existe = True
            CargarRegistro(Dt32m.Rows(0))
        End If

    End Sub
#End Region

#Region "Arma Comandos SQL Lee en Tabla"
    Private Sub Arma_Tabla()
        ' Left joins keep movements that have no transaction name, no product row with I21Sor = 0,
        ' or no stock row in the same agency.
        strTabla = tInv32m + "a " +
                   "Left Join " + tInv05t + "t On I05Trn=I32Trn " +
                   "Left Join " + tInv21f + "f On I21Cia=I32Cia and I21Tip=I32Tip and I21Cod=I32Cod and I21Prv=I32Prv and I21Sor=0 " +
                   "Left Join " + tInv22e + "e On I22Cia=I32Cia and I22Tip=I32Tip and I22Cod=I32Cod and I22Prv=I32Prv and I22Age=I32Age "
    End Sub

    Private Sub Arma_Campos()
        '***********************************************************'
        '*     Arma los comandos sql con los campos de INV32Mov    *'
        '***********************************************************'
        strCampos = "a.*, " & _
                    " Trim(I05Nom) As I05Nom, " &
                    " Trim(I21Nam) As I21Nam, " &
                    " Trim(I21Fab) As I21Fab, " &
                    "I22Ex1, I22Ubi, I22Ubi2, I22Ubi3 "
    End Sub

    Private Sub Arma_Orden()
        strOrden = "Order by I32Cia, I32Age, I32Tip, I32Fab, I32Feh, I32Trn "
    End Sub

    ''' <summary>
    ''' Keys take precedence: I32IDER, with I32IDER1 added when it is set; else I32IDER1 alone; else
    ''' a composite filter in which each field with a value of 0 or less is skipped.
    ''' </summary>
    Private Sub Arma_Filtro()
        If I32IDER > 0 Then
            strFiltro = "I32IdeR = " & I32IDER
            If I32IDER1 > 0 Then
                strFiltro = strFiltro + " and I32IdeR1 = " & I32IDER1
            End If
        Else
            If I32IDER1 > 0 Then
                strFiltro = "I32IdeR1 = " & I32IDER1
            Else
                strFiltro = "I32Cia = " & I32Cia
                If I32Age > 0 Then strFiltro = strFiltro + " and I32Age = " & I32Age
                If I32Ag3 > 0 Then strFiltro = strFiltro + " and I32Ag3 = " & I32Ag3
                If I32Doc > 0 Then strFiltro = strFiltro + " and I32Doc = " & I32Doc
                If I32Que > 0 Then strFiltro = strFiltro + " and I32Que = " & I32Que
                If I32Aut > 0 Then strFiltro = strFiltro + " and I32Aut = " & I32Aut

                If I32Trn > 0 Then strFiltro = strFiltro + " and I32Trn = " & I32Trn
                If I32Tip > 0 Then strFiltro = strFiltro + " and I32Tip = " & I32Tip
                If I32Cod > 0 Then strFiltro = strFiltro + " and I32Cod = " & I32Cod
                If I32Prv > 0 Then strFiltro = strFiltro + " and I32Prv = " & I32Prv
                If I32Clt > 0 Then strFiltro = strFiltro + " and I32Clt = " & I32Clt
                ' Single quotes are doubled, and the text matches anywhere inside the product name
                ' or code.
                If I21Fab.Trim.Length > 0 Then strFiltro = strFiltro + " and I21Fab Like'%" + I21Fab.Replace("'", "''") + "%'"
                If I21Nam.Trim.Length > 0 Then strFiltro = strFiltro + " and I21Nam Like'%" + I21Nam.Replace("'", "''") + "%'"
                ' A date bound applies only when its text is exactly 10 characters long and is
                ' compared as a string.
                If FechaDes.Length = 10 Then strFiltro = strFiltro + " and I32Feh >= '" + FechaDes.Replace("'", "''") + "'"
                If FechaHas.Length = 10 Then strFiltro = strFiltro + " and I32Feh <= '" + FechaHas.Replace("'", "''") + "'"
            End If
        End If
    End Sub

#End Region

    '**************************************'
    '*   Lectura Sql para Inventario      *'
    '**************************************'
    Public Sub Lee_Reg_Capas()
        ' Cost layers for one product: movements are grouped by each I32Cos and I32Cus pair with
        ' their net quantity. The highest I32Cus comes first.
        If I32Cia = 0 Then I32Cia = SaguFact.FacDTMem.ww01a.I01Cia
        strTabla = tInv32m + "a "
        strCampos = "I32Cia, I32Tip, I32Cod, I32Prv, I32Cos, I32Cus, Sum(I32Can) as I32Can "
        strFiltro = "I32CIA=" & I32Cia & " And I32Tip=" & I32Tip & " And I32Cod=" & I32Cod & " And I32Prv=" & I32Prv
        ' The GROUP BY travels in the order text, ahead of ORDER BY.
        strOrden = " Group by I32Cia, I32Tip, I32Cod, I32Prv, I32Cos, I32Cus " +
                   " Order By I32Cus Desc, I32Cos "

        Dt32g = SaguFact.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
    End Sub

    ''' <summary>
    ''' The fixed columns must all be present in the row, as they are with a.*. Optional columns are
    ''' read inside Try blocks and fall back to defaults.
    ''' </summary>
    Public Sub CargarRegistro(ByRef wr As DataRow)
        I32IDER = wr.Item("I32IDER")
        I32IDER1 = wr.Item("I32IDER1")

        I32Cia = wr.Item("I32Cia")
        I32Age = wr.Item("I32Age")
        I32Doc = wr.Item("I32Doc")
        I32Que = wr.Item("I32Que")
        I32Aut = wr.Item("I32Aut")
        I32Feh = wr.Item("I32Feh")
        I32Trn = wr.Item("I32Trn")
        I32Ag3 = wr.Item("I32Ag3")
        I32Clt = wr.Item("I32Clt")
        I32Ven = wr.Item("I32Ven")
        I32Tip = wr.Item("I32Tip")
        I32Cod = wr.Item("I32Cod")
        I32Prv = wr.Item("I32Prv")
        I32Fab = wr.Item("I32Fab")
        I32Ser = wr.Item("I32Ser")
        I32Vcm = wr.Item("I32Vcm")
        I32Seq = wr.Item("I32Seq")
        I32Lin = wr.Item("I32Lin")
        I32Sln = wr.Item("I32Sln")
        I32Can = wr.Item("I32Can")
        I32Cos = wr.Item("I32Cos")
        I32Imp = wr.Item("I32Imp")
        I32Cus = wr.Item("I32Cus")
        I32ImpD = wr.Item("I32ImpD")
        I32Cot = wr.Item("I32Cot")
        I32Imt = wr.Item("I32Imt")
        I32CotD = wr.Item("I32CotD")
        I32ImtD = wr.Item("I32ImtD")
        I32Clc = wr.Item("I32Clc")
        I32St2 = wr.Item("I32St2")
        ' If any one of the three totals is missing, all three end up as 0, including any that
        ' were read before the failure.
        Try
            I32CanSum = wr.Item("I32CanSum")
            I32CanRes = wr.Item("I32CanRes")
            I32CanTot = wr.Item("I32CanTot")
        Catch ex As Exception
            I32CanSum = 0
            I32CanRes = 0
            I32CanTot = 0
        End Try
        Try
            I21Nam = wr.Item("I21Nam")
            I21Fab = wr.Item("I21Fab")
        Catch ex As Exception
            I21Nam = " "
            I21Fab = " "
        End Try
        '******************************************************************
        Try
            I22Ex1 = wr.Item("I22Ex1")
            I22Ubi = wr.Item("I22Ubi")
            I22Ubi2 = wr.Item("I22Ubi2")
            I22Ubi3 = wr.Item("I22Ubi3")
        Catch ex As Exception
            I22Ex1 = 0
            I22Ubi = " "
            I22Ubi2 = " "
            I22Ubi3 = " "
        End Try
    End Sub

    '**********************************************************'
    '*                    Graba Registros Nuevos              *'
    '**********************************************************'
    Public Sub Graba_Reg32()
        strTabla = tInv32m
        strCampos = "(I32IDER, I32IDER1, I32CIA, I32AGE, I32DOC, I32QUE, I32AUT, 
                      I32Feh, I32Trn, I32Ag3, I32Clt, I32Ven, 
                      I32Tip, I32Cod, I32Prv, I32Fab, 
                      I32Ser, I32Vcm, I32Seq, I32Lin, I32Sln, 
                      I32Can, 
                      I32Cos, I32Imp, I32Cus, I32ImpD, 
                      I32Cot, I32Imt, I32CotD, I32ImtD, 
                      I32Clc, I32St2)"
        ' Fields are first separated with "; " so that decimal commas can still be told apart from
        ' separators when Separadores converts them.
        strValores = "(" & I32IDER & "; " & I32IDER1 & "; " & I32Cia & "; " & I32Age & "; " & I32Doc & "; " & I32Que & "; " & I32Aut & "; " &
                            "'" & I32Feh.Replace("'", "''") & "'" & "; " &
                            I32Trn & "; " & I32Ag3 & "; " & I32Clt & "; " & I32Ven & "; " &
                            I32Tip & "; " & I32Cod & "; " & I32Prv & "; " &
                            "'" & I32Fab.Replace("'", "''") & "'" & "; " &
                            "'" & I32Ser.Replace("'", "''") & "'" & "; " &
                            "'" & I32Vcm.Replace("'", "''") & "'" & "; " &
                            I32Seq & "; " & I32Lin & "; " & I32Sln & "; " &
                            I32Can & "; " &
                            I32Cos & "; " & I32Imp & "; " & I32Cus & "; " & I32ImpD & "; " &
                            I32Cot & "; " & I32Imt & "; " & I32CotD & "; " & I32ImtD & "; " &
                            I32Clc & "; " & I32St2 & ")"
        ' Commas are swapped to dots before semicolons become commas, so a culture decimal such as
        ' 12,5 is written as 12.5. In the reverse order every field separator would end up a dot.
        ' The swap skips the quoted texts: I32Fab, I32Ser and I32Vcm are stored as typed.
        strValores = Separadores(strValores)

        ' IOerror takes the result of WritDatos. Pasa_42a32 relies on it to stop copying.
        IOerror = SaguFact.Conex.WritDatos(strTabla, strCampos, strValores)

    End Sub

    ''' <summary>
    ''' ww42m keeps the caller's object. Each row is loaded into it through its own CargarRegistro,
    ''' so its fields end on the last row visited.
    ''' </summary>
    Public Sub Pasa_42a32(ByRef pW42m As clInv42)
        ww42m = pW42m
        ' Only lines with I42St1 = 1 are copied, each written on its own. A failed write stops
        ' the copy with IOerror set, and the fields keep the values of the last copied line.
        For Each wr In ww42m.Dt42m.Rows
            ww42m.CargarRegistro(wr)
            If ww42m.I42St1 = 1 Then
                I32IDER = ww42m.I42IdeR
                I32IDER1 = ww42m.I42IdeR1

                I32Cia = ww42m.I42Cia
                I32Age = ww42m.I42Age
                I32Doc = ww42m.I42Doc
                I32Que = ww42m.I42Que
                I32Aut = ww42m.I42Aut
                I32Feh = ww42m.I42Feh
                I32Trn = ww42m.I42Trn
                I32Ag3 = ww42m.I42Ag3
                I32Clt = ww42m.I42Clt
                I32Ven = ww42m.I42Ven
                I32Tip = ww42m.I42Tip
                I32Cod = ww42m.I42Cod
                I32Prv = ww42m.I42Prv
                I32Fab = ww42m.I42Fab
                I32Ser = ww42m.I42Ser
                I32Vcm = ww42m.I42Vcm
                I32Seq = ww42m.I42Seq
                I32Lin = ww42m.I42Lin
                I32Sln = ww42m.I42Sln
                I32Can = ww42m.I42Can
                I32Cos = ww42m.I42Cos
                I32Imp = ww42m.I42Imp
                I32Cus = ww42m.I42Cus
                I32ImpD = ww42m.I42ImpD
                I32Cot = ww42m.I42Cot
                I32Imt = ww42m.I42Imt
                I32CotD = ww42m.I42CotD
                I32ImtD = ww42m.I42ImtD
                ' Copied lines are always written with I32Clc = 0, whatever the source holds.
                I32Clc = 0
                I32St2 = ww42m.I42St2

                Graba_Reg32()
                If IOerror Then Exit For
            End If
        Next

    End Sub


    ''' <summary>
    ''' Here the comma-to-dot and semicolon-to-comma swaps run over the whole text, quoted values
    ''' included.
    ''' </summary>
    Public Sub Modificar()

        IOerror = False
        strTabla = tInv32m

        strValores = Replace(strValores, ",", ".")
        strValores = Replace(strValores, ";", ",")

        ' The update uses the strFiltro left by the last filter built, whether from Arma_Filtro,
        ' EliminaReg or the capas read.
        IOerror = SaguFact.Conex.UpdaDatos(strTabla, strValores, strFiltro)

    End Sub

    Public Sub EliminaReg()
        IOerror = False
        strTabla = tInv32m

        ' With I32IDER at 0 the filter becomes "I32IdeR = 0". I32IDER1 narrows the delete only
        ' when it is positive.
        strFiltro = "I32IdeR = " & I32IDER
        If I32IDER1 > 0 Then
            strFiltro = strFiltro + " AND I32IdeR1 = " & I32IDER1
        End If
        IOerror = SaguFact.Conex.DeltDatos(strTabla, strFiltro)

    End Sub

End Class
