' Reads, inserts, updates and deletes rows of the INV46PED table by building SQL pieces (table,
' columns, filter, order, values) in public string fields and passing them to Conex. The key
' fields I46Cia through I46Prv serve both as query conditions and as the current record. LeeReg or
' Lee_46y45 fill Dt46p and copy its first row into the fields through CargarRegistro, and
' Ubicar_En_Dt later moves among those cached rows. GrabaReg inserts the fields after PonAuditoria
' stamps them, while Modificar_Cantidad and Elimina_Reg46p target rows by key. Existe reports a
' found row and IOerror holds each write's result.
Imports LanmedexFact

Public Class clInv46p
    Private ww41 As clInv41 ' Familia de productos

    Public strTabla As String
    Public strCampos As String
    Public strValores As String
    Public strFiltro As String
    Public strOrden As String

    Public Dt46p As System.Data.DataTable = Nothing
    Public wra() As System.Data.DataRow    ' Registro Actual del DataTable

    Public Existe As Boolean = False
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    Public TxtError As String = ""

    Public wQueVer As Integer = 0

    Public PrgTitulo As String = " ClInv46 - Transferencia Interna de Productos "

    ' ----- Condiciones 
    Public I46Cia As Integer = 0
    Public I46Age As Integer = 0
    Public I46Doc As Integer = 0

    ' ----- Campos de Producto ------
    Public I46Feh As String = " "
    ''' <summary>
    ''' Declared String but initialised with the number 0, which VB converts to the text "0";
    ''' I46Aut2 and I46Cla2 do the same.
    ''' </summary>
    Public I46Ci3 As String = 0
    Public I46Ag3 As Integer = 0
    Public I46Tip As Integer = 0
    Public I46Cod As Integer = 0
    Public I46Prv As Integer = 0
    Public I46Fab As String = " "
    Public I46Ser As String = " "
    Public I46Can As Integer = 0
    Public I46CanP As Integer = 0
    Public I46CanC As Integer = 0
    Public I46CanF As Integer = 0
    Public I46Tx1 As String = " "
    Public I46St1 As String = " "
    Public I46Que1 As Decimal = 0
    Public I46Aut1 As Decimal = 0
    Public I46Que2 As Decimal = 0
    Public I46Aut2 As String = 0
    Public I46Dat1 As String = " "
    Public I46Cla2 As String = 0

    Public I20Nam As String = " "

    ''' <summary>
    ''' Each name ends in a space so concatenations such as tInv46p + "a Left Join " give "INV46PED
    ''' a Left Join" with the alias separated.
    ''' </summary>
    Public tInv20p As String = "INV20PRD "
    Public tInv22e As String = "INV22EXI "
    Public tInv45p As String = "INV45PED "
    Public tInv46p As String = "INV46PED "

    Sub New()
        ' With engine setting 3, each table name is prefixed with the trimmed P01LInvD value and a
        ' dot; every query method reads these fields.
        If Conex.parCualMotor = 3 Then
            tInv20p = SegLanmedex.Wp01a.P01LInvD.Trim + "." + tInv20p
            tInv22e = SegLanmedex.Wp01a.P01LInvD.Trim + "." + tInv22e
            tInv45p = SegLanmedex.Wp01a.P01LInvD.Trim + "." + tInv45p
            tInv46p = SegLanmedex.Wp01a.P01LInvD.Trim + "." + tInv46p
        End If
        Me.strTabla = ""
        Me.strCampos = ""
    End Sub

    Sub LeeReg()
        Existe = False
        strTabla = tInv46p + "a Left Join " + tInv20p +
            "On I20Cia=I46Cia and I20Tip=I46Tip and I20Cod=I46Cod "
        strCampos = "a.*, Trim(I20Nam) As I20Nam "
        ' Only keys above zero are added, so a zero key matches any value; the company is always
        ' filtered. I46Fab is trimmed and upper-cased before an exact match.
        strFiltro = "I46CIA = " + I46Cia.ToString
        If I46Age > 0 Then strFiltro += " And I46AGE = " + I46Age.ToString
        If I46Doc > 0 Then strFiltro += " And I46DOC = " + I46Doc.ToString
        If I46Tip > 0 Then strFiltro += " And I46TIP = " + I46Tip.ToString
        If I46Cod > 0 Then strFiltro += " And I46Cod = " + I46Cod.ToString
        If I46Prv > 0 Then strFiltro += " And I46Prv = " + I46Prv.ToString
        I46Fab = (I46Fab.Trim).ToUpper
        If I46Fab.Length > 0 Then strFiltro += " And I46Fab = '" + I46Fab.Replace("'", "''") + "' "
        strOrden = "Order By I46Cia, I46Age, I46Tip, I46Fab "
        ' The whole result stays in Dt46p for Ubicar_En_Dt; only the first row in this order is
        ' copied into the fields.
        Dt46p = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt46p.Rows.Count > 0 Then
            Existe = True
            CargarRegistro(Dt46p.Rows(0))
        End If
    End Sub
    Sub Lee_46y45()
        Existe = False
        ' The condition b.I45AUT2=0 belongs to the stock join, so when it fails only I22Ex1 comes
        ' back null and the row still appears.
        strTabla = tInv46p + "a Left Join " + tInv45p +
            "b On b.I45Cia=I46Cia and b.I45Age=I46Age and b.I45Doc=I46Doc " +
            "Left Join " + tInv20p +
            "c On c.I20Cia=I46Cia and c.I20Tip=I46Tip and c.I20Cod=I46Cod " +
            "Left Join " + tInv22e +
            "e On e.I22Cia=I46Cia and e.I22Tip=I46Tip and e.I22Cod=I46Cod and e.I22Prv=I46Prv and e.I22Age=I46Age " +
            "And b.I45AUT2=0 "
        strCampos = "a.*, b.*, Trim(I20Nam) As I20Nam, I22Ex1 "
        strFiltro = "I46CIA = " + I46Cia.ToString
        If I46Age > 0 Then strFiltro += " And I46AGE = " + I46Age.ToString
        If I46Ag3 > 0 Then strFiltro += " And I46AG3 = " + I46Ag3.ToString
        If I46Doc > 0 Then strFiltro += " And I46DOC = " + I46Doc.ToString
        If I46Tip > 0 Then strFiltro += " And I46TIP = " + I46Tip.ToString
        If I46Cod > 0 Then strFiltro += " And I46Cod = " + I46Cod.ToString
        If I46Prv > 0 Then strFiltro += " And I46Prv = " + I46Prv.ToString
        I46Fab = (I46Fab.Trim).ToUpper
        ' I46Fab is a prefix match here, so "AB" also finds "AB12"; I46Feh is an upper bound
        ' compared as text.
        If I46Fab.Length > 0 Then strFiltro += " And I46Fab Like '" + I46Fab.Replace("'", "''") + "%' "
        I46Feh = I46Feh.Trim
        If I46Feh.Length > 0 Then strFiltro += " And I46Feh <= '" + I46Feh.Replace("'", "''") + "'"
        ' The added conditions use b's columns, so they also drop rows with no matching header.
        FiltroQueVer(strFiltro)
        strOrden = "Order By I46Fab, I46Ag3, I46Doc "
        Dt46p = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt46p.Rows.Count > 0 Then
            Existe = True
            CargarRegistro(Dt46p.Rows(0))
        End If
    End Sub
    ''' <summary>
    ''' ByRef so the caller's filter grows in place. Values 0, 4 and any other unlisted value add
    ''' nothing; wQueVer = 3 keeps headers with status D whose I45Sty sorts before C.
    ''' </summary>
    Private Sub FiltroQueVer(ByRef pFit As String)
        If wQueVer = 0 Then Return
        If wQueVer = 1 Then pFit += " and I45Sta = 'A' "
        If wQueVer = 2 Then pFit += " and I45Sta = 'C' "
        If wQueVer = 3 Then pFit += " and I45Sta = 'D' and I45Sty < 'C' "
        If wQueVer = 5 Then pFit += " and I45Sty < 'C' "
        If wQueVer = 6 Then pFit += " and I45Sta = 'D' and I45Sty > 'C' "
        If wQueVer = 7 Then pFit += " and I45Sta = 'D' and I45Sty = 'C' "
    End Sub

    ''' <summary>
    ''' VB converts each object value implicitly, so a null in any I46 column throws here.
    ''' </summary>
    Sub CargarRegistro(ByRef wr As System.Data.DataRow)
        I46Cia = wr.Item("I46Cia")
        I46Age = wr.Item("I46Age")
        I46Doc = wr.Item("I46Doc")
        I46Feh = wr.Item("I46Feh")
        I46Ci3 = wr.Item("I46Ci3")
        I46Ag3 = wr.Item("I46Ag3")
        I46Tip = wr.Item("I46Tip")
        I46Cod = wr.Item("I46Cod")
        I46Prv = wr.Item("I46Prv")
        I46Fab = wr.Item("I46Fab")
        I46Ser = wr.Item("I46Ser")
        I46Can = wr.Item("I46Can")
        I46CanP = wr.Item("I46CanP")
        I46CanC = wr.Item("I46CanC")
        I46CanF = wr.Item("I46CanF")
        I46Tx1 = wr.Item("I46Tx1")
        I46St1 = wr.Item("I46St1")
        I46Que1 = wr.Item("I46Que1")
        I46Aut1 = wr.Item("I46Aut1")
        I46Que2 = wr.Item("I46Que2")
        I46Aut2 = wr.Item("I46Aut2")
        I46Dat1 = wr.Item("I46Dat1")
        I46Cla2 = wr.Item("I46Cla2")
        ' I20Nam comes from a left join and may be null or absent from the row; either failure is
        ' caught and replaced by a fixed message so the load continues.
        Try
            I20Nam = wr.Item("I20nam")
        Catch ex As Exception
            I20Nam = "Revise Error de Falta de Nombre"
        End Try
    End Sub

    Sub GrabaReg()

        ' Runs first so the inserted row carries the current user name and date.
        PonAuditoria()

        Me.strTabla = tInv46p
        Me.strCampos = "(I46CIA, I46AGE, I46DOC, 
                      I46Feh, I46Ci3, I46Ag3, 
                      I46Tip, I46Cod, I46Prv, I46Fab, I46Ser, 
                      I46Can, I46CanP, I46CanC, I46CanF, 
                      I46Tx1, I46St1, 
                      I46Que1, I46Aut1, I46Que2, I46Aut2, 
                      I46Dat1, I46Cla2)"
        ' Values follow the column list one for one, 23 in all. Integers go unquoted, text is
        ' quoted with quotes doubled, and I46Ci3, I46Aut2 and I46Dat1 pass through ValorSql.
        strValores = "(" + I46Cia.ToString + ", " + I46Age.ToString + ", " +
            I46Doc.ToString + ", '" + I46Feh.Replace("'", "''") + "', " + ValorSql(I46Ci3) + ", " + I46Ag3.ToString + ", " +
            I46Tip.ToString + ", " + I46Cod.ToString + ", " + I46Prv.ToString + ", '" + I46Fab.Replace("'", "''") + "', " +
            "'" + I46Ser.Replace("'", "''") + "', " + I46Can.ToString + ", " + I46CanP.ToString + ", " + I46CanC.ToString + ", " +
            I46CanF.ToString + ", '" + I46Tx1.Replace("'", "''") + "', '" + I46St1.Replace("'", "''") + "', " +
            I46Que1.ToString(Globalization.CultureInfo.InvariantCulture) + ", " + I46Aut1.ToString(Globalization.CultureInfo.InvariantCulture) + ", " +
            I46Que2.ToString(Globalization.CultureInfo.InvariantCulture) + ", " + ValorSql(I46Aut2) + ", " +
            ValorSql(I46Dat1) + ", '" + I46Cla2.Replace("'", "''") + "')"
        ' Decimal values are formatted with the invariant culture, so 12.5 is sent as 12.5 in any
        ' culture. Text values are sent as typed.
        IOerror = Conex.WritDatos(Me.strTabla, Me.strCampos, strValores)
    End Sub

    ''' <summary>
    ''' Text that parses as a decimal in the current culture becomes an unquoted invariant number,
    ''' otherwise a quoted literal. With comma decimals, "12,5" gives 12.5, and "A'B" gives 'A''B'.
    ''' </summary>
    Private Function ValorSql(pValor As String) As String
        Dim wNum As Decimal
        If Decimal.TryParse(pValor, Globalization.NumberStyles.Float, Globalization.CultureInfo.CurrentCulture, wNum) Then
            Return wNum.ToString(Globalization.CultureInfo.InvariantCulture)
        End If
        Return "'" + pValor.Replace("'", "''") + "'"
    End Function

    Sub Modificar_Cantidad()
        strTabla = tInv46p
        ' Semicolons separate assignments because Modificar later turns them into commas.
        strValores = "I46Can = " + I46Can.ToString + "; " +
            "I46CanP = " + I46CanP.ToString + "; " +
            "I46CanC = " + I46CanC.ToString + "; " +
            "I46CanF = " + I46CanF.ToString
        ' All six keys are used unconditionally, so a zero here matches only rows whose key is
        ' zero.
        strFiltro = "I46CIA = " + I46Cia.ToString +
            " And I46AGE = " + I46Age.ToString +
            " And I46DOC = " + I46Doc.ToString +
            " And I46Tip = " + I46Tip.ToString +
            " And I46Cod = " + I46Cod.ToString +
            " And I46Prv = " + I46Prv.ToString
        Modificar()
    End Sub
    Sub Modificar()
        IOerror = False
        strTabla = tInv46p
        ' Order matters: commas become dots first, so 1,5 turns into 1.5, and only then do the
        ' semicolon separators become commas. Reversed, the separators would end up as dots.
        ' strFiltro must already be set.
        strValores = Replace(strValores, ",", ".")
        strValores = Replace(strValores, ";", ",")
        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub

    Sub Elimina_Reg46p()
        IOerror = False
        strTabla = tInv46p
        ' Zero keys are omitted as in LeeReg, so with only I46Cia set, every row of that company
        ' matches.
        strFiltro = "I46CIA = " + I46Cia.ToString
        If I46Age > 0 Then strFiltro += " And I46AGE = " + I46Age.ToString
        If I46Doc > 0 Then strFiltro += " And I46DOC = " + I46Doc.ToString
        If I46Tip > 0 Then strFiltro += " And I46TIP = " + I46Tip.ToString
        If I46Cod > 0 Then strFiltro += " And I46Cod = " + I46Cod.ToString
        If I46Prv > 0 Then strFiltro += " And I46Prv = " + I46Prv.ToString
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
    End Sub

    Sub Ubicar_En_Dt(pCia As Integer, pAge As Integer, pDoc As Integer,
                     pTip As Integer, pCod As Integer, pPrv As Integer)
        Existe = False
        ' With nothing cached, the keys are stored and LeeReg queries the database, where the
        ' current I46Fab also filters.
        If Dt46p Is Nothing Then
            I46Cia = pCia
            I46Age = pAge
            I46Doc = pDoc
            I46Tip = pTip
            I46Cod = pCod
            I46Prv = pPrv
            LeeReg()
        Else
            If Dt46p.Rows.Count < 1 Then Return
            ' Otherwise the cached rows are searched on all six keys, overwriting strFiltro; the
            ' first match becomes the current record.
            strFiltro = "I46CIA = " + pCia.ToString + " and I46AGE = " + pAge.ToString + " and I46DOC = " + pDoc.ToString +
                " and I46Tip = " + pTip.ToString + " and I46Cod = " + pCod.ToString + " and I46Prv = " + pPrv.ToString
            wra = Dt46p.Select(strFiltro)
            If wra.Count < 1 Then Return
            Existe = True
            CargarRegistro(wra(0))
        End If
    End Sub

    Sub PonAuditoria()
        ' The user name is cut to 20 characters, and the date comes from I00Hoy.
        I46Cla2 = SegLanmedex.Wp03a.P03aNombre.Trim
        If I46Cla2.Length > 20 Then I46Cla2 = I46Cla2.Substring(0, 20)
        I46Dat1 = FacDTMem.ww00a.I00Hoy

    End Sub

End Class
