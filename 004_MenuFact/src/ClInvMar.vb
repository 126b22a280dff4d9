Imports System.Data
Imports System.Data.SqlClient
Imports LanmedexFact
Imports LanmedexFact.SegLanmedex
''' <summary>
''' Holds one rate header row of Inv52Tc1 (company, number, two rates and audit stamp) together with
''' the name of its Inv51Lpr list, in public fields that are loaded by CargarRegistro and read back
''' by the write methods.
''' </summary>
Public Class ClInv52t1
    '******************************************************
    Dim strTabla As String
    Dim strCampos As String
    Dim strValores As String
    Dim strFiltro As String
    Dim strOrden As String
    Dim StrLibre As String
    Public Dt52t1 As DataTable = Nothing 'Para guardar el resultado.
    Dim wr() As DataRow 'Para leer un registro
    Dim wDate As Date = Nothing
    Public Existe As Boolean = False 'Verdadero o Falso
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    Public TxtError As String = ""
    Public PrgTitulo As String = " ClInv52t1 - Calculo de PVP de US$ a Bs. "


    ''' <summary>
    ''' Key and rate fields of the header; Graba_Reg, Modifica_Reg, Modifica_New and EliminaReg all
    ''' build their SQL from whatever these hold at call time.
    ''' </summary>
    Public I521Cia As Integer = 0
    Public I521Nro As Integer = 0
    Public I521TasaC As Decimal = 0
    Public I521TasaH As Decimal = 0
    Public I521Dat As String = ""
    Public I521Hor As String = ""
    Public I521Usr As String = ""


    Public I51Cia As Integer = 0
    Public I51Nro As Integer = 0
    Public I51Nam As String = ""


    ''' <summary>
    ''' Each table name ends in a space so that an alias or keyword appended directly, as in
    ''' "Inv51Lpr a", stays a separate token.
    ''' </summary>
    Dim tInv51l As String = "Inv51Lpr "
    Dim tInv521 As String = "Inv52Tc1 "
    Dim tInv522 As String = "Inv52Tc2 "
    Dim tInv52l As String = "Inv52Lpr "

    Public Sub New()
        ' With engine 3 every table name is qualified as P01LInvD plus a dot, for example
        ' "XYZ.Inv51Lpr " when P01LInvD is "XYZ ".
        If Conex.parCualMotor = 3 Then
            tInv51l = SegLanmedex.Wp01a.P01LInvD.Trim & "." & tInv51l
            tInv521 = SegLanmedex.Wp01a.P01LInvD.Trim & "." & tInv521
            tInv522 = SegLanmedex.Wp01a.P01LInvD.Trim & "." & tInv522
            tInv52l = SegLanmedex.Wp01a.P01LInvD.Trim & "." & tInv52l
        End If

        strTabla = ""
        strCampos = ""

    End Sub
    Public Sub LeeReg()
        Existe = False

        ' The left join starts from the Inv51Lpr lists, so a list with no header row still comes
        ' back, with every b column null.
        strTabla = tInv51l & "a" &
            " Left Join " & tInv521 & "b" &
            " On b.I521Cia = a.I51Cia" &
            " And b.I521Nro = a.I51Nro"

        strCampos = "b.*, I51Cia, I51Nro, Trim(I51Nam) as I51Nam "

        ' A zero company is replaced by the current company from FacDTMem, and that value is kept
        ' in I521Cia for later calls.
        If I521Cia = 0 Then I521Cia = FacDTMem.ww01a.I01Cia
        strFiltro = "I51Cia=" & I521Cia

        ' Filtering on I521Nro, a column of the joined table, drops lists that have no header
        ' whenever a number is given.
        If I521Nro > 0 Then
            strFiltro &= " And I521Nro = " & I521Nro
        End If

        strOrden = "Order By I521Cia, I521Nro "

        ' The whole result stays in Dt52t1 for Ubicar_En_Dt; only the first row, in company and
        ' number order, is loaded into the fields.
        Dt52t1 = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt52t1.Rows.Count > 0 Then
            Existe = True
            Call CargarRegistro(Dt52t1.Rows(0))
        End If

    End Sub

    ''' <summary>
    ''' The list columns are read outside the Try, so a null there raises an error instead of being
    ''' absorbed.
    ''' </summary>
    Public Sub CargarRegistro(ByRef wr As DataRow)
        I51Cia = wr("I51Cia")
        I51Nro = wr("I51Nro")
        I51Nam = wr("I51Nam")
        ' For a list without a header the b columns are DBNull, the first cast fails and the Catch
        ' zeroes key and rates; I521Dat, I521Hor and I521Usr keep their previous values.
        Try
            'Datos de CABECERA
            I521Cia = wr("I521Cia")
            I521Nro = wr("I521Nro")
            I521TasaC = wr("I521TasaC")
            I521TasaH = wr("I521TasaH")
            I521Dat = wr("I521Dat")
            I521Hor = wr("I521Hor")
            I521Usr = wr("I521Usr")
        Catch ex As Exception
            I521Cia = 0
            I521Nro = 0
            I521TasaC = 0
            I521TasaH = 0
        End Try

    End Sub

    ''' <summary>
    ''' Pon_Auditoria runs first so the date, time and user written with the row are the current
    ''' ones.
    ''' </summary>
    Public Sub Graba_Reg()
        Call Pon_Auditoria()

        strTabla = tInv521
        strCampos = "(I521Cia, I521Nro, I521TasaC, I521TasaH, I521Dat, I521Hor, I521Usr) "
        ' The user name is not placed in the text; @p0 marks its place and I521Usr is handed to
        ' Conex.WritDatos as the last argument. Values are joined with "; " and passed through
        ' Separadores before the call.
        strValores = "(" & I521Cia & "; " & I521Nro & "; " & I521TasaC & "; " & I521TasaH & "; '" & I521Dat & "'; '" & I521Hor & "'; @p0) "
        strValores = Separadores(strValores)

        IOerror = Conex.WritDatos(strTabla, strCampos, strValores, I521Usr)

    End Sub

    ''' <summary>
    ''' Updates the header and then the detail rows of the same company and number, rows marked
    ''' I522Dia 'N' taking TasaC and rows marked 'S' taking TasaH.
    ''' </summary>
    Sub Modifica_New()
        Pon_Auditoria()

        ' The header is only rewritten when one of the two rates differs from the stored ones, so
        ' an unchanged header keeps its old audit stamp.
        StrLibre = "Update " & tInv521 & " " &
            "Set I521TASAC = " & I521TasaC & "; I521TASAH = " & I521TasaH & "; I521Dat =  '" & I521Dat & "'; I521Hor = '" & I521Hor & "'; I521Usr =  @p0 " &
            "Where I521Cia = " & I521Cia & " And I521Nro = " & I521Nro & " And (I521TASAC <> " & I521TasaC & " Or I521TASAH <> " & I521TasaH & ") "
        Call Modifica_Libre()

        ' Each detail update also requires I522TASA to differ from the new rate, so rows already
        ' at that rate keep their audit columns.
        StrLibre = "Update " & tInv522 & " " &
            "Set I522TASA = " & I521TasaC & "; I522Dat =  '" & I521Dat & "'; I522Hor = '" & I521Hor & "'; I522Usr =  @p0 " &
            "Where I522Cia = " & I521Cia & " And I522Nro = " & I521Nro & " And I522Dia = 'N' And I522TASA <> " & I521TasaC
        Call Modifica_Libre()
        StrLibre = "Update " & tInv522 & " " &
            "Set I522TASA = " & I521TasaH & "; I522Dat =  '" & I521Dat & "'; I522Hor = '" & I521Hor & "'; I522Usr =  @p0 " &
            "Where I522Cia = " & I521Cia & " And I522Nro = " & I521Nro & " And I522Dia = 'S' And I522TASA <> " & I521TasaH
        Call Modifica_Libre()

    End Sub
    ''' <summary>
    ''' IOerror is overwritten on every call, so after Modifica_New it reflects only the last of the
    ''' three updates.
    ''' </summary>
    Sub Modifica_Libre()
        IOerror = False
        StrLibre = Separadores(StrLibre)
        IOerror = Conex.UpdaDatos(StrLibre, "", "", I521Usr)
    End Sub
    ''' <summary>
    ''' Unlike Modifica_New, this rewrites the header by key whether or not the rates changed, and
    ''' does not touch Inv52Tc2.
    ''' </summary>
    Public Sub Modifica_Reg()
        Call Pon_Auditoria()

        strTabla = tInv521
        strFiltro = "I521Cia = " & I521Cia & " And I521Nro = " & I521Nro
        strValores = "I521TasaC = " & I521TasaC & "; I521TasaH = " & I521TasaH & "; I521Dat = '" & I521Dat & "'; I521Hor = '" & I521Hor & "'; I521Usr = @p0 "
        Call Modificar()
    End Sub
    Public Sub Modificar()
        IOerror = False
        strValores = Separadores(strValores)
        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro, I521Usr)
    End Sub
    ''' <summary>
    ''' Deletes only the header row of Inv52Tc1 for the current company and number; detail rows in
    ''' Inv52Tc2 are not deleted here.
    ''' </summary>
    Public Sub EliminaReg()
        IOerror = False

        strTabla = tInv521
        strFiltro = "I521Cia = " & I521Cia & " And I521Nro = " & I521Nro
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
    End Sub

    ''' <summary>
    ''' Searches the table already filled by LeeReg, so LeeReg must run first; no database access
    ''' takes place.
    ''' </summary>
    Public Sub Ubicar_En_Dt(ByVal pCia As Integer, ByVal pNro As Integer)
        Existe = False
        TxtError = ""
        ' The search uses the I51 columns because they are present even on rows without a header.
        strFiltro = "I51Cia = " & pCia & " and I51Nro = " & pNro

        wr = Dt52t1.Select(strFiltro)
        If wr.Count > 0 Then
            Existe = True
            Call CargarRegistro(wr(0))
        End If

    End Sub
    Private Sub Pon_Auditoria()
        I521Dat = FacDTMem.ww00a.I00Hoy
        wDate = Now
        ' The time is kept as text such as "14.05.09" for 2:05:09 PM.
        I521Hor = wDate.ToString("HH.mm.ss")
        I521Usr = SegLanmedex.Wp03a.P03aNombre.Trim
        ' The user name is cut to its first 20 characters before it is stored.
        If I521Usr.Length > 20 Then I521Usr = I521Usr.Substring(0, 20)

    End Sub
End Class

''' <summary>
''' Holds detail rates of Inv52Tc2 by company, number, type and line, joined with their header and
''' names, and applies them to the prices in Inv52Lpr.
''' </summary>
Public Class ClInv52t2
    '******************************************************
    Dim strTabla As String
    Dim strCampos As String
    Dim strValores As String
    Dim strFiltro As String
    Dim strOrden As String
    Dim StrLibre As String
    Public Dt52t2 As DataTable = Nothing 'Para guardar el resultado.
    Dim wr() As DataRow 'Para leer un registro
    Dim dr As DataRow
    Dim wDate As Date = Nothing
    Dim strAuditoria As String = ""

    Public Existe As Boolean = False 'Verdadero o Falso
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    Public TxtError As String = ""
    Public PrgTitulo As String = " ClInv52c - Calculo de PVP en US$  "


    ''' <summary>
    ''' Audit stamp written on the Inv52Lpr rows by Arma_Auditoria; the later updates of a run find
    ''' their rows by matching these three values.
    ''' </summary>
    Public I52FehC As String = ""
    Public I52ClaN As String = ""
    Public I52Hora As String = ""

    ''' <summary>
    ''' Header rates copied from the joined Inv52Tc1 row; TasaH is the divisor used to derive
    ''' I52USDF.
    ''' </summary>
    Public I521TasaC As Decimal = 0
    Public I521TasaH As Decimal = 0
    Public I521Dat As String = ""
    Public I521Hor As String = ""
    Public I521Usr As String = ""

    Public I522Cia As Integer = 0
    Public I522Nro As Integer = 0
    Public I522Tip As Integer = 0
    Public I522Lin As Integer = 0
    Public I522Dia As String = ""
    Public I522Tasa As Decimal = 0
    Public I522Dat As String = ""
    Public I522Hor As String = ""
    Public I522Usr As String = ""
    '
    Public I51Nam As String = ""
    Public I10Nam As String = ""
    Public I11Nam As String = ""
    '

    Dim tInv10t As String = "Inv10Tip "
    ''' <summary>
    ''' Type and line tables are joined only to supply the names I10Nam and I11Nam.
    ''' </summary>
    Dim tInv11l As String = "Inv11Lin "
    Dim tInv51l As String = "Inv51Lpr "
    Dim tInv521 As String = "Inv52Tc1 "
    Dim tInv522 As String = "Inv52Tc2 "
    Dim tInv52L As String = "Inv52Lpr "

    Public Sub New()
        If Conex.parCualMotor = 3 Then
            tInv10t = SegLanmedex.Wp01a.P01LInvD.Trim & "." & tInv10t
            tInv11l = SegLanmedex.Wp01a.P01LInvD.Trim & "." & tInv11l
            tInv51l = SegLanmedex.Wp01a.P01LInvD.Trim & "." & tInv51l
            tInv521 = SegLanmedex.Wp01a.P01LInvD.Trim & "." & tInv521
            tInv522 = SegLanmedex.Wp01a.P01LInvD.Trim & "." & tInv522
            tInv52L = SegLanmedex.Wp01a.P01LInvD.Trim & "." & tInv52L
        End If

        strTabla = ""
        strCampos = ""


    End Sub
    ''' <summary>
    ''' The inner join keeps only detail rows that have a header; list, type and line names are
    ''' optional left joins.
    ''' </summary>
    Public Sub LeeReg()
        Existe = False

        strTabla = tInv521 & "b Inner Join " & tInv522 & "c" &
            " On c.I522Cia = b.I521Cia" &
            " And c.I522Nro = b.I521Nro" &
            " Left Join " & tInv51l & "a" &
            " On a.I51Cia = b.I521Cia" &
            " And a.I51Nro = b.I521Nro" &
            " Left Join " & tInv10t & "t" &
            " On t.I10Tip = c.I522Tip" &
            " Left Join " & tInv11l & "l" &
            " On l.I11Lin = c.I522Lin "

        ' Both b.* and c.* are returned, so one row carries the header rates needed by the price
        ' updates as well as its own detail rate.
        strCampos = "b.*, c.*, Trim(I51Nam) as I51Nam, Trim(I10Nam) as I10Nam, Trim(I11Nam) as I11Nam"

        ' A zero company defaults to the current company; zero number, type or line means that
        ' filter is left out.
        If I522Cia = 0 Then I522Cia = FacDTMem.ww01a.I01Cia
        strFiltro = "I521Cia = " & I522Cia

        If I522Nro > 0 Then
            strFiltro &= " And I521Nro = " & I522Nro
        End If

        If I522Tip > 0 Then
            strFiltro &= " And I522Tip = " & I522Tip
        End If

        If I522Lin > 0 Then
            strFiltro &= " And I522Lin = " & I522Lin
        End If

        ' Within one type, rows come in ascending line order, so a line-0 row is loaded before
        ' higher line numbers.
        strOrden = "Order By I521Cia, I521Nro, I522Tip, I522Lin "

        Dt52t2 = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt52t2.Rows.Count > 0 Then
            ' Names are adjusted before the first row is loaded, so CargarRegistro reads the
            ' adjusted I11Nam.
            Call Pon_Nombre()
            Existe = True
            Call CargarRegistro(Dt52t2.Rows(0))
        End If

    End Sub
    ''' <summary>
    ''' A line of 0 applies to the whole type, so its line name is replaced by the type name;
    ''' AcceptChanges leaves the table with no pending edits.
    ''' </summary>
    Private Sub Pon_Nombre()

        For Each dr In Dt52t2.Rows
            If dr("I522Lin") = 0 Then dr("I11Nam") = dr("I10Nam")
        Next
        Dt52t2.AcceptChanges()

    End Sub
    ''' <summary>
    ''' Copies one row into the public fields, replacing what was there; Modificar_Precios depends
    ''' on this to switch to each row in turn.
    ''' </summary>
    Public Sub CargarRegistro(ByRef wr As DataRow)
        'Datos de CABECERA
        I521TasaC = wr("I521TasaC")
        I521TasaH = wr("I521TasaH")
        I521Dat = wr("I521Dat")
        I521Hor = wr("I521Hor")
        I521Usr = wr("I521Usr")

        'Datos de DETALLE
        I522Cia = wr("I522Cia")
        I522Nro = wr("I522Nro")
        I522Tip = wr("I522Tip")
        I522Lin = wr("I522Lin")

        I522Tasa = wr("I522Tasa")
        I522Dia = wr("I522Dia")
        I522Dat = wr("I522Dat")
        I522Hor = wr("I522Hor")
        I522Usr = wr("I522Usr")
        '
        Try
            I51Nam = wr("I51Nam")
        Catch ex As Exception
            I51Nam = " "
        End Try
        Try
            I10Nam = wr("I10Nam")
        Catch ex As Exception
            I10Nam = " "

        End Try
        Try
            I11Nam = wr("I11Nam")
        Catch ex As Exception
            I11Nam = "Todos: " & I10Nam
        End Try
    End Sub

    Public Sub GrabaReg()
        Call Pon_Auditoria()

        strTabla = tInv522
        strCampos = "(I522Cia, I522Nro, I522Tip, I522Lin, I522Tasa, I522Dia, I522Dat, I522Hor, I522Usr) "
        strValores = "(" & I522Cia & "; " & I522Nro & "; " & I522Tip & "; " & I522Lin & "; " & I522Tasa & "; '" &
            I522Dia & "'; '" & I522Dat & "'; '" & I522Hor & "'; @p0) "

        strValores = Separadores(strValores)


        IOerror = Conex.WritDatos(strTabla, strCampos, strValores, I522Usr)
    End Sub

    ''' <summary>
    ''' The filter uses all four key fields, so exactly one company, number, type and line is
    ''' updated.
    ''' </summary>
    Public Sub ModificaReg()
        Call Pon_Auditoria()

        strTabla = tInv522
        strFiltro = "I522Cia = " & I522Cia & " And I522Nro = " & I522Nro & " And I522Tip = " & I522Tip & " and I522Lin = " & I522Lin
        strValores = "I522Tasa = " & I522Tasa & "; I522Dia = '" & I522Dia & "'; " &
            "I522Dat = '" & I522Dat & "'; I522Hor = '" & I522Hor & "'; I522Usr = @p0 "

        Call Modificar()

    End Sub

    Public Sub Modificar()
        IOerror = False
        strValores = Separadores(strValores)

        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro, I522Usr)
    End Sub
    Public Sub Modifica_Libre()
        IOerror = False
        IOerror = Conex.UpdaDatos(StrLibre, "", "", I52ClaN)
    End Sub
    Public Sub Modificar_Precios()

        If Dt52t2 Is Nothing Then Exit Sub
        If Dt52t2.Rows.Count < 1 Then Exit Sub

        For Each dr In Dt52t2.Rows
            Call CargarRegistro(dr)

            If I522Lin = 0 Then
                Call Modificar_PVP_Global()
            Else
                Call Modificar_PVP_Especial()
            End If
        Next

    End Sub
    ''' <summary>
    ''' Three updates on Inv52Lpr for one type, each using the fields loaded for the current row.
    ''' </summary>
    Private Sub Modificar_PVP_Global()

        Call Arma_Auditoria()

        ' Sets the rate and the price in local currency for every row of the type with a dollar
        ' price, and stamps them; for example I52USD 10 at rate 35.5 gives I52PVP 355.00.
        StrLibre = "Update " & tInv52L &
            "Set I52Tasa = " & I522Tasa & ", " &
            "I52PVP = Round((I52USD * " & I522Tasa & "), 2), " & strAuditoria &
            "Where I52Cia = " & I522Cia & " And I52Nro = " & I522Nro & " And I52Tip = " & I522Tip & " " &
            "And I52USD > 0 "
        Call Modifica_Libre()

        ' Only the rows just stamped match the date, user and time filter, so rows of this type
        ' left untouched by the first update are not divided; with TasaH 40, 355.00 gives I52USDF
        ' 8.875.
        StrLibre = "Update " & tInv52L &
            "Set I52USDF = (I52PVP / " & I521TasaH & ") " &
            "Where I52Cia = " & I522Cia & " And I52Nro = " & I522Nro & " And I52Tip = " & I522Tip & " " &
            "And I52PVP > 0 and I52FehC = '" & I52FehC & "' " &
            "And I52ClaN = @p0 And I52Hora = '" & I52Hora & "' "
        Call Modifica_Libre()

        ' The price is then recomputed from I52USDF at TasaH on the same stamped rows, so it can
        ' differ from the rounded value of the first step.
        StrLibre = "Update " & tInv52L &
            "Set I52PVP = (I52USDF * " & I521TasaH & ") " &
            "Where I52Cia = " & I522Cia & " And I52Nro = " & I522Nro & " And I52Tip = " & I522Tip & " " &
            "And I52USDF > 0 and I52FehC = '" & I52FehC & "' " &
            "And I52ClaN = @p0 And I52Hora = '" & I52Hora & "' "
        Call Modifica_Libre()

    End Sub

    ''' <summary>
    ''' Same idea for a single line, but only rows whose rate actually changes are repriced and
    ''' stamped.
    ''' </summary>
    Private Sub Modificar_PVP_Especial()

        Call Arma_Auditoria()

        StrLibre = "Update " & tInv52L &
        "Set I52Tasa = " & I522Tasa & ", " &
        "I52PVP = Round((I52USD * " & I522Tasa & "), 2), " & strAuditoria &
        "Where I52Cia = " & I522Cia & " And I52Nro = " & I522Nro &
        " And I52Tip = " & I522Tip &
        " And I52Lin = " & I522Lin &
        " And I52USD > 0" &
         " and I52Tasa <> " & I522Tasa
        Call Modifica_Libre()

        ' When the line rate equals TasaH, I52USDF is copied from I52USD, avoiding the rounding of
        ' I52PVP; for example USD 10 at 40 keeps 10 instead of 400.00 / 40.
        If I522Tasa = I521TasaH Then
            StrLibre = "Update " & tInv52L &
            "Set I52USDF = I52USD " &
            "Where I52Cia = " & I522Cia & " And I52Nro = " & I522Nro & " And I52Tip = " & I522Tip & " And I52Lin = " & I522Lin &
            " And I52USD > 0 "
        Else
            ' Otherwise the dollar price is derived from I52PVP divided by TasaH on every line row
            ' with a price, stamped or not.
            StrLibre = "Update " & tInv52L &
            "Set I52USDF = (I52PVP / " & I521TasaH & ") " &
            "Where I52Cia = " & I522Cia & " And I52Nro = " & I522Nro & " And I52Tip = " & I522Tip & " And I52Lin = " & I522Lin &
            " And I52PVP > 0 "
        End If

        Call Modifica_Libre()

    End Sub

    ''' <summary>
    ''' Deletes the one detail row of the current key; prices already written to Inv52Lpr are left
    ''' as they are.
    ''' </summary>
    Public Sub Elimina_Reg()
        IOerror = False

        strTabla = tInv522
        strFiltro = "I522Cia = " & I522Cia &
            " And I522Nro = " & I522Nro &
            " And I522Tip = " & I522Tip &
            " and I522Lin = " & I522Lin
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
    End Sub

    ''' <summary>
    ''' Searches the cached Dt52t2 by the full four-part key, so LeeReg must have been called first.
    ''' </summary>
    Public Sub Ubicar_En_Dt(ByVal pCia As Integer, ByVal pNro As Integer, ByVal pTip As Integer, ByVal pLin As Integer)
        Existe = False
        TxtError = ""
        strFiltro = "I522Cia = " & pCia &
            " and I522Nro = " & pNro &
            " And I522Tip = " & pTip &
            " and I522Lin = " & pLin

        wr = Dt52t2.Select(strFiltro)
        If wr.Count > 0 Then
            Existe = True
            Call CargarRegistro(wr(0))
        End If

    End Sub
    ''' <summary>
    ''' Builds the SET fragment of audit columns shared by the price updates, with a trailing space
    ''' so "Where" can follow directly.
    ''' </summary>
    Private Sub Arma_Auditoria()
        I52FehC = FacDTMem.ww00a.I00Hoy
        I52ClaN = SegLanmedex.Wp03a.P03aNombre.Trim
        If I52ClaN.Length > 20 Then I52ClaN = I52ClaN.Substring(0, 20)

        wDate = Now
        I52Hora = wDate.ToString("HH.mm.ss")
        strAuditoria = "I52FehC = '" & I52FehC & "', " &
            "I52ClaN = @p0, " &
            "I52Hora = '" & I52Hora & "' "

    End Sub
    ''' <summary>
    ''' Sets the detail row audit date, the time as "HH.mm.ss" text and the user name cut to 20
    ''' characters.
    ''' </summary>
    Private Sub Pon_Auditoria()
        I522Dat = FacDTMem.ww00a.I00Hoy
        wDate = Now
        I522Hor = wDate.ToString("HH.mm.ss")
        I522Usr = SegLanmedex.Wp03a.P03aNombre.Trim
        If I522Usr.Length > 20 Then I522Usr = I522Usr.Substring(0, 20)
    End Sub

End Class
