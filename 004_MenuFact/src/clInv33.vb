' Reads, totals, writes, flags and deletes invoice header rows in INV33HED, keeping one header's
' columns in the public I33 fields. LeeReg builds a joined query from whichever key fields are set
' and loads its first row through CargarRegistro, while Lee_33_Sum1 leaves per-customer totals in
' Dt33 instead. Agregar_Factura drives creation: Arma_Inv33 copies a clInv43 object into the
' fields, GrabaReg inserts them, LeeReg rereads to confirm, then the same object goes to clInv34,
' clInv22 and back to clInv43. strTabla, strFiltro and strValores are shared by every builder and
' by Modificar, so each caller sets them just before calling it.
Imports System.Data
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports SaguFact

Public Class clInv33

    ''' <summary>
    ''' Scratch pieces of the SQL statement, overwritten by every read, write, update and delete
    ''' method; Modificar uses whatever values they hold when it is called.
    ''' </summary>
    Private strTabla As String
    Private strCampos As String
    Private strValores As String
    Private strFiltro As String
    Private strOrden As String

    ''' <summary>
    ''' Helper objects created inside the methods; ww43 keeps the object given to Agregar_Factura so
    ''' Arma_Inv33 can read it.
    ''' </summary>
    Public ww22 As clInv22 = Nothing
    Public ww34 As clInv34 = Nothing
    Public ww43 As clInv43 = Nothing

    ''' <summary>
    ''' Holds every row of the last LeeReg or Lee_33_Sum1 query; Ubicar_En_Dt searches it without
    ''' going back to the database.
    ''' </summary>
    Public Dt33 As DataTable = Nothing
    Public Existe As Boolean = False
    ''' <summary>
    ''' Receives the result of the Conex write, update and delete calls; EliminaReg treats a False
    ''' value from clInv34 as success.
    ''' </summary>
    Public IOerror As Boolean = False

    Public HayError As Boolean = False
    Public TxtError As String = ""
    ''' <summary>
    ''' Read only by Lee_33_Sum1: when the agency or division key is zero and this is True, that
    ''' column leaves both the select list and the Group by, so totals merge across it.
    ''' </summary>
    Public Consolidado As Boolean = False
    ''' <summary>
    ''' Passed on to clInv34 by Lee_Inv34.
    ''' </summary>
    Public Calcula_PVP_Neto As Boolean = False
    Dim PrgTitulo As String = "(ClInv33) - "
    Private dr2() As DataRow

    ''' <summary>
    ''' Used as filter bounds only when exactly 10 characters long, and compared to I33Feh as
    ''' strings.
    ''' </summary>
    Public FechaDes As String = ""
    Public FechaHas As String = ""

    Public I33IDER As Integer = 0
    Public I33Cia As Integer = 0
    Public I33Age As Integer = 0
    Public I33Doc As Integer = 0
    Public I33Que As Integer = 0
    Public I33Aut As Integer = 0
    ''' <summary>
    ''' Both CargarRegistro and Arma_Inv33 cut year, month and day from positions 0-3, 5-6 and 8-9
    ''' of this value, so it needs at least 10 characters or Substring throws.
    ''' </summary>
    Public I33Feh As String = " "
    Public I33Dia As String = " "
    Public I33Mes As String = " "
    Public I33Ano As String = " "
    Public I33Trn As Integer = 0
    Public I33Rel As Integer = 0
    Public I33Rojo As Integer = 0
    Public I33Clt As Integer = 0
    Public I33Ven As Integer = 0
    Public I33Div As Integer = 0
    Public I33Mda As String = "N"
    Public I33Taz As Decimal = 0
    Public I33Pag As Integer = 1
    Public I33Cut As Integer = 0
    Public I33Dec As Integer = 0
    Public I33Vcm As String = " "
    Public I33Fpi As Integer = 1
    Public I33Itm As Integer = 0
    Public I33Cos As Decimal = 0
    Public I33Imp As Decimal = 0
    Public I33CosD As Decimal = 0
    Public I33ImpD As Decimal = 0
    Public I33Bru As Decimal = 0
    Public I33Dc1 As Decimal = 0
    Public I33Dc2 As Decimal = 0
    Public I33Imv As Decimal = 0
    Public I33Net As Decimal = 0
    Public I33BruD As Decimal = 0
    Public I33Dc1D As Decimal = 0
    Public I33Dc2D As Decimal = 0
    Public I33ImvD As Decimal = 0
    Public I33NetD As Decimal = 0
    Public I33Gui As String = "N"
    Public I33GuiN As Integer = 0
    Public I33Srv As String = " "
    Public I33St2 As Integer = 0
    Public I33Cla As String = " "
    Public I33Cpb1 As Integer = 0
    Public I33Cpb2 As Integer = 0
    Public I33ClaN As String = " "
    Public I33FMod As String = " "
    Public I33Hora As String = "00.00.00"

    Public I05Nom As String = " "
    Public C01NamL As String = " "
    Public I02Nam As String = " "

    ''' <summary>
    ''' Computed columns that only LeeReg's query returns; GrabaReg does not write them.
    ''' </summary>
    Public I33Fac As String = " "
    Public I33Sub As Decimal = 0
    Public I33SubD As Decimal = 0

    ''' <summary>
    ''' Each table name ends in a space so an alias letter can be appended directly, as in "INV33HED
    ''' a".
    ''' </summary>
    Dim tInv02a As String = "INV02Age "                  'Maestro de Agencias
    Dim tInv05t As String = "Inv05Trn "                  'Maestro de Tipos de Operacion Inv.
    Dim tInv20p As String = "INV20PRD "
    Dim tInv33h As String = "INV33HED "                  'Encabezados Pedidos o Facturas
    Dim tInv34m As String = "INV34MOV "
    Dim tClt01a As String = "CLT01 "
    Dim tClt11a As String = "CLT11 "

    ''' <summary>
    ''' When parCualMotor is 3, every table name is prefixed with SegSagu.Wp01a.P01LInvD and a dot,
    ''' and all later queries use the qualified names.
    ''' </summary>
    Public Sub New()
        If parCualMotor = 3 Then
            tInv02a = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv02a
            tInv05t = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv05t
            tInv20p = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv20p
            tInv33h = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv33h
            tInv34m = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv34m
            tClt01a = SegSagu.Wp01a.P01LInvD.Trim & "." & tClt01a
            tClt11a = SegSagu.Wp01a.P01LInvD.Trim & "." & tClt11a
        End If
    End Sub

    ''' <summary>
    ''' A positive I33IDER is the only filter used; otherwise the company comes from
    ''' FacDTMem.ww01a.I01Cia rather than I33Cia, and each key field that is zero adds no condition.
    ''' </summary>
    Public Sub LeeReg()

        Existe = False

        strTabla = tInv33h & "a Left Join " & tInv05t & "t On I05Trn=I33Trn Left Join " & _
            tClt01a & "c On C01Cod=I33Clt "
        ' I33Sub adds gross and both discounts, so Bru 100, Dc1 5 and Dc2 0 give 105; I33Fac joins
        ' the Digits strings of I33Que and I33Aut with a hyphen.
        strCampos = "a.*, (I33Bru+I33Dc1+I33Dc2) as I33Sub, (I33BruD+I33Dc1D+I33Dc2D) as I33SubD, Concat(Digits(I33Que), "
        strCampos += "Concat('-', Digits(I33Aut))) as I33Fac, Trim(I05Nom) as I05Nom, Trim(C01NamL) as C01NamL "
        strFiltro = ""
        strOrden = ""
        If I33IDER > 0 Then
            strFiltro = "I33IdeR = " & I33IDER
        Else
            strFiltro = "I33Cia = " & FacDTMem.ww01a.I01Cia
            If I33Age > 0 Then strFiltro += " and I33Age = " & I33Age
            If I33Div > 0 Then strFiltro += " and I33Div = " & I33Div
            If I33Doc > 0 Then strFiltro += " and I33Doc = " & I33Doc
            If I33Que > 0 Then strFiltro += " and I33Que = " & I33Que
            If I33Aut > 0 Then strFiltro += " and I33Aut = " & I33Aut
            If I33Clt > 0 Then strFiltro += " and I33Clt = " & I33Clt
            If I33Trn > 0 Then strFiltro += " and I33Trn = " & I33Trn
            If I33Ven > 0 Then strFiltro += " and I33Ven = " & I33Ven
            ' The date range applies only when neither a document nor an authorization number
            ' narrows the search.
            If I33Doc = 0 And I33Aut = 0 Then
                If FechaDes.Length = 10 Then strFiltro += " and I33Feh >= '" & Replace(FechaDes, "'", "''") & "'"
                If FechaHas.Length = 10 Then strFiltro += " and I33Feh <= '" & Replace(FechaHas, "'", "''") & "'"
            End If
        End If

        Dt33 = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)

        ' Only the first row is loaded into the fields; the other rows stay in Dt33 for
        ' Ubicar_En_Dt.
        If Dt33.Rows.Count > 0 Then
            Existe = True
            Dim wr As DataRow = Dt33.Rows(0)
            Call CargarRegistro(wr)
        End If

    End Sub

    ''' <summary>
    ''' Filters on the I33Cia field itself, unlike LeeReg, and returns one total row per group in
    ''' Dt33 without loading any fields.
    ''' </summary>
    Public Sub Lee_33_Sum1()

        Dim sCia As String
        Dim sAge As String = "I33Age, "
        Dim sDiv As String = "I33Div, "

        sCia = "I33Cia, "

        strFiltro = "I33Cia = " & I33Cia

        ' With I33Age = 0 and Consolidado False there is no agency filter but rows still group per
        ' agency; with Consolidado True they merge into one row per customer.
        If I33Age > 0 Then strFiltro += " and I33Age = " & I33Age Else If Consolidado Then sAge = ""
        If I33Div > 0 Then strFiltro += " and I33Div = " & I33Div Else If Consolidado Then sDiv = ""
        If I33Clt > 0 Then
            strFiltro += " and I33Clt = " & I33Clt
        Else
            ' A leading asterisk turns into an ends-with match ("*SA" gives Like '%SA'), a
            ' trailing one into a starts-with match, and anything else into a contains match; the
            ' asterisk is also removed from the field itself, so a second call with the same field
            ' runs the contains form.
            If C01NamL.Trim.Length > 0 Then
                If C01NamL.Substring(0, 1) = "*" Then
                    C01NamL = C01NamL.Remove(0, 1)
                    strFiltro += " AND C01NAML Like '%" & Replace(C01NamL, "'", "''") & "'"
                Else
                    If C01NamL.Substring(C01NamL.Length - 1, 1) = "*" Then
                        C01NamL = C01NamL.Remove(C01NamL.Length - 1, 1)
                        strFiltro += " AND C01NAML Like '" & Replace(C01NamL, "'", "''") & "%'"
                    Else
                        strFiltro += " AND C01NAML Like '%" & Replace(C01NamL, "'", "''") & "%'"
                    End If
                End If
            End If

        End If

        If FechaDes.Length = 10 Then strFiltro += " and I33Feh >= '" & Replace(FechaDes, "'", "''") & "'"
        If FechaHas.Length = 10 Then strFiltro += " and I33Feh <= '" & Replace(FechaHas, "'", "''") & "'"

        strTabla = tInv33h & "a Left Join " & tClt01a & "c On C01Cod=I33Clt "

        strCampos = sCia & sAge & sDiv
        ' Each group's sum of gross plus both discounts, plus tax and net, for both the plain and
        ' the D-suffixed amount columns.
        strCampos += "I33Clt, rtrim(C01NamL) as C01NamL, Sum(I33Bru+I33Dc1+I33Dc2) as I33BruBs, Sum(I33Imv) as I33Imv, Sum(I33Net) as I33Net, "
        strCampos += "Sum(I33BruD+I33Dc1D+I33Dc2D) as I33BruUs, Sum(I33ImvD) as I33ImvD, Sum(I33NetD) as I33NetD "

        ' strOrden carries both the Group by and the Order by, so the grouping columns must match
        ' the non-aggregated select columns built from the same sCia, sAge and sDiv strings.
        strOrden = "Group by " & sCia & sAge & sDiv & "I33Clt, C01NamL Order by C01NamL, I33Clt "

        Existe = False
        Dt33 = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)

        If Dt33.Rows.Count > 0 Then Existe = True

    End Sub

    ''' <summary>
    ''' Each column is converted straight to its field's type, so a DBNull or a missing required
    ''' column raises an exception instead of keeping the field's default.
    ''' </summary>
    Public Sub CargarRegistro(ByRef wr As DataRow)

        I33IDER = wr.Item("I33IDER")
        I33Cia = wr.Item("I33Cia")
        I33Age = wr.Item("I33Age")
        I33Doc = wr.Item("I33Doc")
        I33Que = wr.Item("I33Que")
        I33Aut = wr.Item("I33Aut")
        I33Feh = wr.Item("I33Feh")
        I33Dia = I33Feh.Substring(8, 2)
        I33Mes = I33Feh.Substring(5, 2)
        I33Ano = I33Feh.Substring(0, 4)
        I33Trn = wr.Item("I33Trn")
        I33Rel = wr.Item("I33Rel")
        I33Rojo = wr.Item("I33Rojo")
        I33Clt = wr.Item("I33Clt")
        I33Ven = wr.Item("I33Ven")
        I33Div = wr.Item("I33Div")
        I33Mda = wr.Item("I33Mda")
        I33Taz = wr.Item("I33Taz")
        I33Pag = wr.Item("I33Pag")
        I33Cut = wr.Item("I33Cut")
        I33Dec = wr.Item("I33Dec")
        I33Vcm = wr.Item("I33Vcm")
        I33Fpi = wr.Item("I33Fpi")
        I33Itm = wr.Item("I33Itm")
        I33Cos = wr.Item("I33Cos")
        I33CosD = wr.Item("I33CosD")
        I33Imp = wr.Item("I33Imp")
        I33ImpD = wr.Item("I33ImpD")
        I33Bru = wr.Item("I33Bru")
        I33Dc1 = wr.Item("I33Dc1")
        I33Dc2 = wr.Item("I33Dc2")
        I33Imv = wr.Item("I33Imv")
        I33Net = wr.Item("I33Net")
        I33BruD = wr.Item("I33BruD")
        I33Dc1D = wr.Item("I33Dc1D")
        I33Dc2D = wr.Item("I33Dc2D")
        I33ImvD = wr.Item("I33ImvD")
        I33NetD = wr.Item("I33NetD")
        I33Gui = wr.Item("I33Gui")
        I33GuiN = wr.Item("I33GuiN")
        I33Srv = wr.Item("I33Srv")
        I33St2 = wr.Item("I33St2")
        I33Cla = wr.Item("I33Cla")
        I33Cpb1 = wr.Item("I33Cpb1")
        I33Cpb2 = wr.Item("I33Cpb2")
        I33ClaN = wr.Item("I33ClaN")
        I33FMod = wr.Item("I33FMod")
        I33Hora = wr.Item("I33Hora")

        ' Rows from queries that lack these computed or joined columns fall back to blanks and
        ' zeros instead of failing.
        Try
            I33Fac = wr.Item("I33Fac")
            I33Sub = wr.Item("I33Sub")
            I33SubD = wr.Item("I33SubD")
        Catch ex As Exception
            I33Fac = " "
            I33Sub = 0
            I33SubD = 0
        End Try

        Try
            I05Nom = wr.Item("I05Nom")
        Catch ex As Exception
            I05Nom = " "
        End Try

        Try
            C01NamL = wr.Item("C01NamL")
        Catch ex As Exception
            C01NamL = " "
        End Try

    End Sub

    ''' <summary>
    ''' Builds a full INSERT from the fields, with values separated by semicolons and passed through
    ''' Separadores before Conex.WritDatos; text values have their quotes doubled.
    ''' </summary>
    Public Sub GrabaReg()

        strTabla = tInv33h

        strCampos = "(I33IDER, I33CIA, I33AGE, I33DOC, I33QUE, I33AUT, I33Feh, I33Dia, I33Mes, I33Ano, I33Trn, I33Rel, "
        strCampos += "I33Rojo, I33Clt, I33Ven, I33Div, I33Mda, I33Taz, I33Pag, I33Cut, I33Dec, I33Vcm, I33Fpi, I33Itm, "
        strCampos += "I33Cos, I33CosD, I33Imp, I33ImpD, I33Bru, I33Dc1, I33Dc2, I33Imv, I33Net, I33BruD, I33Dc1D, I33Dc2D, "
        strCampos += "I33ImvD, I33NetD, I33Gui, I33GuiN, I33Srv, I33St2, I33Cla, I33Cpb1, I33Cpb2, I33ClaN, I33FMod, I33Hora) "

        strValores = "(" & I33IDER & "; " & I33Cia & "; " & I33Age & "; " & I33Doc & "; "
        strValores += I33Que & "; " & I33Aut & "; '" & Replace(I33Feh, "'", "''") & "'; '" & Replace(I33Dia, "'", "''") & "'; '" & Replace(I33Mes, "'", "''") & "'; '" & Replace(I33Ano, "'", "''") & "'; "
        strValores += I33Trn & "; " & I33Rel & "; " & I33Rojo & "; " & I33Clt & "; " & I33Ven & "; " & I33Div & "; '"
        strValores += Replace(I33Mda, "'", "''") & "'; " & I33Taz & "; " & I33Pag & "; " & I33Cut & "; " & I33Dec & "; '" & Replace(I33Vcm, "'", "''") & "'; "
        strValores += I33Fpi & "; " & I33Itm & "; " & I33Cos & "; " & I33CosD & "; " & I33Imp & "; " & I33ImpD & "; "
        strValores += I33Bru & "; " & I33Dc1 & "; " & I33Dc2 & "; " & I33Imv & "; " & I33Net & "; " & I33BruD & "; " & I33Dc1D & "; "
        strValores += I33Dc2D & "; " & I33ImvD & "; " & I33NetD & "; '" & Replace(I33Gui, "'", "''") & "'; " & I33GuiN & "; '" & Replace(I33Srv, "'", "''") & "'; "
        strValores += I33St2 & "; '" & Replace(I33Cla, "'", "''") & "'; " & I33Cpb1 & "; " & I33Cpb2 & "; '" & Replace(I33ClaN, "'", "''") & "'; '" & Replace(I33FMod, "'", "''") & "'; '" & Replace(I33Hora, "'", "''") & "')"

        strValores = Separadores(strValores)

        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)

    End Sub

    ''' <summary>
    ''' Commas are turned into dots before semicolons into commas; in the other order the separators
    ''' would become dots too, so "C11Rojo1 = 1; C11Rojo2 = 1" correctly becomes "C11Rojo1 = 1,
    ''' C11Rojo2 = 1".
    ''' </summary>
    Public Sub Modificar()

        IOerror = False

        strValores = Replace(strValores, ",", ".")
        strValores = Replace(strValores, ";", ",")

        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)

    End Sub

    ''' <summary>
    ''' Writes the same value to the header's I33Rojo and to both Rojo columns of the CLT11 row
    ''' sharing the IDER; these are two separate updates and IOerror keeps only the second result.
    ''' </summary>
    Public Sub Modifica_Factura_Impresa(ByVal pRojo As Integer)
        strTabla = tInv33h
        strFiltro = "I33IdeR = " & I33IDER
        strValores = "I33Rojo = " & pRojo
        Modificar()
        strTabla = tClt11a
        strFiltro = "C11IdeR = " & I33IDER
        strValores = "C11Rojo1 = " & pRojo & "; C11Rojo2 = " & pRojo
        Modificar()
    End Sub

    ''' <summary>
    ''' The movement lines are deleted through clInv34 first, and the header is deleted only when
    ''' that step reports no error.
    ''' </summary>
    Public Sub EliminaReg()
        ww34 = New clInv34
        ww34.I34IDER = I33IDER
        ww34.EliminaReg()
        If ww34.IOerror = False Then
            IOerror = False
            strTabla = tInv33h
            strFiltro = "I33IdeR = " & I33IDER
            IOerror = Conex.DeltDatos(strTabla, strFiltro)
        Else
            IOerror = True
        End If
    End Sub

    ''' <summary>
    ''' Works only on rows already in Dt33, such as those left by LeeReg, and loads the first match
    ''' into the fields; Existe stays False when Dt33 is empty or has no match.
    ''' </summary>
    Public Sub Ubicar_En_Dt(ByRef pIde As Integer)

        Existe = False

        If Dt33 Is Nothing Then Exit Sub
        If Dt33.Rows.Count < 1 Then Exit Sub

        strFiltro = "I33IdeR=" & pIde
        dr2 = Dt33.Select(strFiltro)

        If dr2.Count > 0 Then
            Existe = True
            TxtError = ""
            Call CargarRegistro(dr2(0))
        End If

    End Sub

    ''' <summary>
    ''' Loads the movement lines of the current header into a new ww34.
    ''' </summary>
    Public Sub Lee_Inv34()
        ww34 = New clInv34
        ww34.I34IDER = I33IDER
        If Calcula_PVP_Neto Then ww34.Calcula_PVP_Neto = True
        ww34.Lee_Reg()
    End Sub

    ''' <summary>
    ''' Colocar_Numeros_Unicos runs first, and Arma_Inv33 then copies the object's I43IDER and other
    ''' keys into the header.
    ''' </summary>
    Public Sub Agregar_Factura(ByRef pww43 As clInv43)
        ww43 = pww43
        ww43.HayError = False
        ww43.TxtError = ""
        ww43.Colocar_Numeros_Unicos()
        If ww43.HayError Then
            TxtError = ww43.TxtError
            HayError = True
        Else
            Call Arma_Inv33()
            Call GrabaReg()
            ' The reread goes by the I33IDER just copied, and a missing row stops the movement,
            ' clInv22 and approval steps from running.
            Call LeeReg()
            If Not Existe Then
                TxtError = "No fue posible grabar el Registro en INV33HED. "
                HayError = True
            Else
                ww34 = New clInv34
                ww34.Agregar_Mov_Factura(ww43)
                ww22 = New clInv22
                ww22.Venta_Definitiva(ww43)
                ' The order is marked with I43St1 = 1 only after the lines are written and clInv22
                ' has run.
                ww43.I43St1 = 1
                ww43.Modifica_Aprobacion()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Cost, import, I33Rojo, I33St2 and both Cpb fields start at zero, I33Cla takes the trimmed
    ''' I43Dpn, and I33FMod takes FacDTMem.ww00a.I00Hoy.
    ''' </summary>
    Private Sub Arma_Inv33()
        I33IDER = ww43.I43IDER
        I33Cia = ww43.I43Cia
        I33Age = ww43.I43Age
        I33Doc = ww43.I43Doc
        I33Que = ww43.I43Que
        I33Aut = ww43.I43Aut
        I33Feh = ww43.I43Feh
        I33Dia = I33Feh.Substring(8, 2)
        I33Mes = I33Feh.Substring(5, 2)
        I33Ano = I33Feh.Substring(0, 4)
        I33Trn = ww43.I43Trn
        I33Rel = ww43.I43Rel
        I33Rojo = 0
        I33Clt = ww43.I43Clt
        I33Ven = ww43.I43Ven
        I33Div = ww43.I43Div
        I33Mda = ww43.I43Mda
        I33Taz = ww43.I43Taz
        I33Pag = ww43.I43Pag
        I33Cut = ww43.I43Cut
        I33Dec = ww43.I43Dec
        I33Vcm = ww43.I43Vcm
        I33Fpi = ww43.I43Fpi
        I33Itm = ww43.I43Itm
        I33Cos = 0
        I33CosD = 0
        I33Imp = 0
        I33ImpD = 0
        I33Bru = ww43.I43Bru
        I33Dc1 = ww43.I43Dc1
        I33Dc2 = ww43.I43Dc2
        I33Imv = ww43.I43Imv
        I33Net = ww43.I43Net
        I33BruD = ww43.I43BruD
        I33Dc1D = ww43.I43Dc1D
        I33Dc2D = ww43.I43Dc2D
        I33ImvD = ww43.I43ImvD
        I33NetD = ww43.I43NetD
        I33Gui = ww43.I43Gui
        I33GuiN = ww43.I43GuiN
        I33Srv = ww43.I43Srv
        I33St2 = 0
        I33Cla = ww43.I43Dpn.Trim
        I33Cpb1 = 0
        I33Cpb2 = 0
        I33ClaN = ww43.I43ClaN
        I33FMod = FacDTMem.ww00a.I00Hoy
        I33Hora = ww43.I43Hora
    End Sub

End Class
