''' <summary>
''' Holds one detail line of a product sale or return and moves it between these public fields, an
''' in-memory DataTable and the Inv44Mov table, going through SaguFact.Conex. LeeReg queries lines
''' into Dt44, joined to Inv21Fab and also to Inv22Exi when Con_Existencia is set, then copies the
''' first row into the fields through CargarRegistro. AgregaRegistro stages new lines in Dt44 with
''' status 9. GrabaFromDt later stamps those lines with header values from a clInv43 and inserts
''' each one with GrabaReg. The SQL pieces strTabla, strCampos, strValores and strFiltro are shared
''' fields, so each call sees what the previous one left there, and IOerror holds the outcome of the
''' latest database call.
''' </summary>
Public Class clInv44
    '--------------------------------------------------------------------------------
    Public ww43 As clInv43 = Nothing
    '--------------------------------------------------------------------------------
    Public Dt44 As DataTable = Nothing
    Public Dt44Sav As DataTable = Nothing
    ''' <summary>
    ''' Set by LeeReg: true only when the query returned at least one row.
    ''' </summary>
    Public Existe As Boolean = False
    ''' <summary>
    ''' Overwritten by each GrabaReg, Modificar and EliminaReg call with the result from
    ''' SaguFact.Conex, so it reflects only the most recent call unless GrabaFromDt collects
    ''' several.
    ''' </summary>
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    ''' <summary>
    ''' When true, LeeReg also joins Inv22Exi and selects the I22 stock and location columns.
    ''' </summary>
    Public Con_Existencia As Boolean = False
    Public Es_Un_Reverso As Boolean = False
    Public TxtError As String = ""
    Public PrgTitulo As String = " ClInv44 - Venta/Devolucion de Productos (Detalle)"
    Public strTabla As String = ""
    Public strCampos As String = ""
    Public strValores As String = ""
    ''' <summary>
    ''' Kept between calls: LeeReg builds a filter from the key fields only when this is empty, so a
    ''' caller must clear it to stop an older filter from being reused.
    ''' </summary>
    Public strFiltro As String = ""
    Public strOrden As String = ""
    Public I44IDER As Integer = 0
    Public I44IDER1 As Integer = 0
    Public I44Cia As Integer = 0
    Public I44Age As Integer = 0
    Public I44Doc As Integer = 0
    Public I44Que As Integer = 0
    Public I44Aut As Integer = 0
    ''' <summary>
    ''' Defaults to the current date held in ww00a.I00Hoy when the object is created; CargarRegistro
    ''' replaces it with the stored value.
    ''' </summary>
    Public I44Feh As String = SaguFact.FacDTMem.ww00a.I00Hoy
    Public I44Trn As Integer = 0
    Public I44Rel As Integer = 0
    Public I44Clt As Integer = 0
    Public I44Ven As Integer = 0
    Public I44Div As Integer = 0
    Public I44Lpr As Integer = 0
    Public I44Mda As String = "N"
    Public I44Inv As Integer = 0
    Public I44Tip As Integer = 0
    Public I44Cod As Integer = 0
    Public I44Prv As Integer = 0
    Public I44Fab As String = " "
    Public I44Ser As String = "N"
    Public I44Vcm As String = SaguFact.FacDTMem.ww00a.I00Hoy
    Public I44Seq As Integer = 0
    Public I44Tda As Integer = 0
    Public I44Tdx As Integer = 0
    Public I44Fx2 As Integer = 0
    '--------------------------------------------------------------------------------
    Public I44Cpe As Decimal = 0
    Public I44Can As Decimal = 0
    Public I44Pvp As Decimal = 0
    Public I44Pvu As Decimal = 0
    Public I44PvpB As Decimal = 0
    Public I44PvpD As Decimal = 0
    Public I44PvpBN As Decimal = 0
    Public I44PvpDN As Decimal = 0
    Public I44Bru As Decimal = 0
    Public I44Dc1 As Decimal = 0
    Public I44Dc2 As Decimal = 0
    Public I44Sub As Decimal = 0
    Public I44Imv As Decimal = 0
    Public I44Net As Decimal = 0
    Public I44BruD As Decimal = 0
    Public I44Dc1D As Decimal = 0
    Public I44Dc2D As Decimal = 0
    Public I44SubD As Decimal = 0
    Public I44ImvD As Decimal = 0
    Public I44NetD As Decimal = 0
    Public I44Dc1P As Decimal = 0
    Public I44Dc2P As Decimal = 0
    Public I44ImvP As Decimal = 0
    Public I44Ori As String = "M"
    Public I44NroV As Integer = 0
    Public I44GuiN As Integer = 0
    ''' <summary>
    ''' Value 9 marks a line staged in Dt44 by AgregaRegistro and not yet inserted; GrabaFromDt
    ''' writes only those lines and sends them with 0.
    ''' </summary>
    Public I44St1 As Integer = 0
    Public I44St2 As Integer = 0
    Public I44Mot As String = " "
    Public I44Err As Integer = 0
    ''' <summary>
    ''' I44DctB and I44DctD are the sums Dc1+Dc2 and Dc1D+Dc2D; LeeReg computes them in SQL and
    ''' AgregaRegistro computes them in code, and neither is an Inv44Mov column that GrabaReg
    ''' writes.
    ''' </summary>
    Public I44DctB As Decimal = 0
    Public I44DctD As Decimal = 0
    '--------------------------------------------------------------------------------
    Public I21Nam As String = " "
    Public I21Lin As Integer = 0
    Public I21Sln As Integer = 0
    Public I21Cop As Decimal = 0
    Public I21CopD As Decimal = 0
    '--------------------------------------------------------------------------------
    Public I22Ex1 As Integer = 0
    Public I22Ex2 As Integer = 0
    Public I22Ex3 As Integer = 0
    Public I22Ex7 As Integer = 0
    Public I22Ex9 As Integer = 0
    Public I22Ubi As String = " "
    Public I22Ubi2 As String = " "
    Public I22Ubi3 As String = " "
    '--------------------------------------------------------------------------------
    Public I52USDf As Decimal = 0
    Public I52PVP As Decimal = 0
    Public I52DCP As Decimal = 0
    Public I52DCC As Decimal = 0
    Public I52Imp As Decimal = 0
    '--------------------------------------------------------------------------------
    Private tInv05Trn As String = "Inv05Trn "
    Private tInv20Prd As String = "Inv20Prd "
    Private tInv21Fab As String = "Inv21Fab "
    Private tInv22Exi As String = "Inv22Exi "
    Private tInv44Mov As String = "Inv44Mov "
    '--------------------------------------------------------------------------------
    Sub New()
        ' With engine 3 each table name gets the library from P01LInvD and a dot in front, so
        ' "Inv44Mov " becomes that library, a dot, then "Inv44Mov ".
        If SaguFact.Conex.parCualMotor = 3 Then
            tInv05Trn = SaguFact.SegSagu.Wp01a.P01LInvD & "." & tInv05Trn
            tInv20Prd = SaguFact.SegSagu.Wp01a.P01LInvD & "." & tInv20Prd
            tInv21Fab = SaguFact.SegSagu.Wp01a.P01LInvD & "." & tInv21Fab
            tInv22Exi = SaguFact.SegSagu.Wp01a.P01LInvD & "." & tInv22Exi
            tInv44Mov = SaguFact.SegSagu.Wp01a.P01LInvD & "." & tInv44Mov
        End If
    End Sub
    Public Sub LeeReg()
        Dim wr As DataRow
        Me.Existe = False
        ' Left joins keep lines with no matching Inv21Fab row (or Inv22Exi row below); their
        ' joined columns come back as DBNull, which CargarRegistro catches.
        strTabla = tInv44Mov & "a left JOIN " & tInv21Fab & "f on I21CIA=I44CIA AND I21TIP=I44TIP AND I21COD=I44COD AND I21PRV=I44PRV AND I21SOR=0 "
        If Me.Con_Existencia Then
            strTabla = strTabla & "left JOIN " & tInv22Exi & "e on I22CIA=I44CIA AND I22TIP=I44TIP AND I22COD=I44COD AND I22PRV=I44PRV AND I22Age=I44Age "
        End If
        strCampos = "a.*, (I44Dc1+I44Dc2) as I44DctB, (I44Dc1D+I44Dc2D) as I44DctD, Trim(I21Fab) as I21Fab, Trim(I21NAM) as I21Nam, I21Lin, I21Sln, I21Cop, I21CopD "
        If Me.Con_Existencia Then
            strCampos = strCampos & ", I22Ex1, I22Ex2, I22Ex3, I22Ex7, I22Ex9, I22Ubi, I22Ubi2, I22Ubi3 "
        End If
        ' A non-empty strFiltro left by an earlier call or set by the caller is used as is.
        If strFiltro.Length < 1 Then Call Arma_filtro()
        ' Ordering by header id then sequence puts the lines of one document together in entry
        ' order, so row 0 is its first line.
        strOrden = "Order by I44Ider, I44Seq"
        Dt44 = SaguFact.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        ' Dt44 keeps every row returned, for GrabaFromDt, AgregaRegistro and
        ' Colocar_Numero_44IdeR1; only the first row is copied into the fields.
        If Dt44.Rows.Count > 0 Then
            Existe = True
            wr = Dt44.Rows(0)
            CargarRegistro(wr)
        End If
    End Sub
    Private Sub Arma_filtro()
        strFiltro = ""
        ' Only non-zero keys are added. With I44IDER 5, I44IDER1 0, I44Cia 1, I44Age 2 and the
        ' other keys 0, the result is "I44IdeR = 5 And I44CIA = 1 and I44AGE = 2".
        If I44IDER > 0 Then strFiltro = "I44IdeR = " & I44IDER
        If I44IDER1 > 0 Then
            If strFiltro.Length > 0 Then strFiltro = strFiltro & " And "
            strFiltro = strFiltro & strFiltro & "I44IdeR1 = " & I44IDER1
        Else
            ' Without I44IDER1 the company is always part of the filter, even when I44Cia is 0;
            ' the other keys narrow it only when above zero.
            If strFiltro.Length > 0 Then strFiltro = strFiltro & " And "
            strFiltro = strFiltro & "I44CIA = " & I44Cia
            If I44Age > 0 Then strFiltro = strFiltro & " and I44AGE = " & I44Age
            If I44Doc > 0 Then strFiltro = strFiltro & " and I44Doc = " & I44Doc
            If I44Clt > 0 Then strFiltro = strFiltro & " and I44Clt = " & I44Clt

            If I44Tip > 0 Then strFiltro = strFiltro & " AND I44TIP = " & I44Tip
            If I44Cod > 0 Then strFiltro = strFiltro & " AND I44COD = " & I44Cod
            If I44Prv > 0 Then strFiltro = strFiltro & " AND I44PRV = " & I44Prv
        End If

    End Sub
    ''' <summary>
    ''' Copies every Inv44Mov column from the row into the fields by name. Option Strict Off
    ''' conversions apply, so a DBNull in any of these columns raises an exception that is not
    ''' caught here.
    ''' </summary>
    Public Sub CargarRegistro(ByRef wr As DataRow)
        '--------------------------------------------------------------------------------
        I44IDER = wr("I44IDER")
        I44IDER1 = wr("I44IDER1")
        I44Cia = wr("I44Cia")
        I44Age = wr("I44Age")
        I44Doc = wr("I44Doc")
        I44Que = wr("I44Que")
        I44Aut = wr("I44Aut")
        I44Feh = wr("I44Feh")
        I44Trn = wr("I44Trn")
        I44Rel = wr("I44Rel")
        I44Clt = wr("I44Clt")
        I44Ven = wr("I44Ven")
        I44Div = wr("I44Div")
        I44Lpr = wr("I44Lpr")
        I44Mda = wr("I44Mda")
        I44Inv = wr("I44Inv")
        I44Tip = wr("I44Tip")
        I44Cod = wr("I44Cod")
        I44Prv = wr("I44Prv")
        I44Fab = wr("I44Fab")
        I44Ser = wr("I44Ser")
        I44Vcm = wr("I44Vcm")
        I44Seq = wr("I44Seq")
        I44Tda = wr("I44Tda")
        I44Tdx = wr("I44Tdx")
        I44Fx2 = wr("I44Fx2")
        '--------------------------------------------------------------------------------
        I44Cpe = wr("I44Cpe")
        I44Can = wr("I44Can")
        I44Pvp = wr("I44Pvp")
        I44Pvu = wr("I44Pvu")
        I44PvpB = wr("I44PvpB")
        I44PvpD = wr("I44PvpD")
        I44PvpBN = wr("I44PVPBn")
        I44PvpDN = wr("I44PVPDn")
        I44Bru = wr("I44Bru")
        I44Dc1 = wr("I44Dc1")
        I44Dc2 = wr("I44Dc2")
        I44Sub = wr("I44Sub")
        I44Imv = wr("I44Imv")
        I44Net = wr("I44Net")
        I44BruD = wr("I44BruD")
        I44Dc1D = wr("I44Dc1D")
        I44Dc2D = wr("I44Dc2D")
        I44SubD = wr("I44SubD")
        I44ImvD = wr("I44ImvD")
        I44NetD = wr("I44NetD")
        I44Dc1P = wr("I44Dc1P")
        I44Dc2P = wr("I44Dc2P")
        I44ImvP = wr("I44ImvP")
        I44Ori = wr("I44Ori")
        I44NroV = wr("I44NroV")
        I44GuiN = wr("I44GuiN")
        I44St1 = wr("I44St1")
        I44St2 = wr("I44St2")
        I44Mot = wr("I44Mot")
        I44Err = wr("I44Err")
        ' DctB and DctD exist only in rows from LeeReg or AgregaRegistro; when absent the fields
        ' keep their previous values.
        Try
            I44DctB = wr("I44DctB")
            I44DctD = wr("I44DctD")
        Catch ex As Exception
        End Try

        ' Any failure here, such as a missing Inv21Fab match giving DBNull, sets I21Nam to the
        ' marker text; fields assigned before the failure keep the new values and the rest keep
        ' old ones.
        Try
            I21Nam = wr("I21Nam")
            I21Lin = wr("I21Lin")
            I21Sln = wr("I21Sln")
            I21Cop = wr("I21Cop")
            I21CopD = wr("I21CopD")
        Catch ex As Exception
            I21Nam = "Error Inv21Fab"
        End Try

        ' Without Con_Existencia these columns are not in the row, so the first read fails and
        ' I22Ex1 becomes 0 while the other I22 fields keep what they held.
        Try
            I22Ex1 = wr("I22Ex1")
            I22Ex2 = wr("I22Ex2")
            I22Ex3 = wr("I22Ex3")
            I22Ex7 = wr("I22Ex7")
            I22Ex9 = wr("I22Ex9")
            I22Ubi = wr("I22Ubi")
            I22Ubi2 = wr("I22Ubi2")
            I22Ubi3 = wr("I22Ubi3")
        Catch ex As Exception
            I22Ex1 = 0
        End Try

    End Sub
    ''' <summary>
    ''' Inserts the current fields as one new Inv44Mov row; the values are written in the same order
    ''' as the column list, so adding a column needs both lists changed in step.
    ''' </summary>
    Public Sub GrabaReg()
        strTabla = tInv44Mov
        strCampos = "(I44IDER, I44IDER1, I44CIA, I44AGE, I44DOC, I44QUE, I44AUT, I44Feh, I44Trn, I44Rel, I44Clt, I44Ven, I44Div, I44Lpr, I44Mda, I44Inv, I44Tip, I44Cod, I44Prv, I44Fab, I44Ser, I44Vcm, I44Seq, I44Tda, I44Tdx, I44Fx2, I44Cpe, I44Can, I44Pvp, I44Pvu, I44PvpB, I44PvpD, I44PvpBn, I44PvpDn, I44Bru,  I44Dc1,  I44Dc2,  I44Sub,  I44Imv,  I44Net, I44BruD, I44Dc1D, I44Dc2D, I44SubD, I44ImvD, I44NetD, I44Dc1P, I44Dc2P, I44ImvP, I44Ori, I44NroV, I44GuiN, I44St1, I44St2, I44Mot, I44Err)"
        ' Values are joined with semicolons, not commas, and then passed through Separadores
        ' before the write.
        strValores = "(" & I44IDER
        strValores = strValores & "; " & I44IDER1
        strValores = strValores & "; " & I44Cia
        strValores = strValores & "; " & I44Age
        strValores = strValores & "; " & I44Doc
        strValores = strValores & "; " & I44Que
        strValores = strValores & "; " & I44Aut
        ' Text values are quoted with single quotes and any quote inside is doubled, so O'Neil is
        ' sent as 'O''Neil'.
        strValores = strValores & "; '" & Replace(I44Feh, "'", "''") & "'"
        strValores = strValores & "; " & I44Trn
        strValores = strValores & "; " & I44Rel
        strValores = strValores & "; " & I44Clt
        strValores = strValores & "; " & I44Ven
        strValores = strValores & "; " & I44Div
        strValores = strValores & "; " & I44Lpr
        strValores = strValores & "; '" & Replace(I44Mda, "'", "''") & "'"
        strValores = strValores & "; " & I44Inv
        strValores = strValores & "; " & I44Tip
        strValores = strValores & "; " & I44Cod
        strValores = strValores & "; " & I44Prv
        strValores = strValores & "; '" & Replace(I44Fab, "'", "''") & "'"
        strValores = strValores & "; '" & Replace(I44Ser, "'", "''") & "'"
        strValores = strValores & "; '" & Replace(I44Vcm, "'", "''") & "'"
        strValores = strValores & "; " & I44Seq
        strValores = strValores & "; " & I44Tda
        strValores = strValores & "; " & I44Tdx
        strValores = strValores & "; " & I44Fx2
        strValores = strValores & "; " & I44Cpe
        strValores = strValores & "; " & I44Can
        strValores = strValores & "; " & I44Pvp
        strValores = strValores & "; " & I44Pvu
        strValores = strValores & "; " & I44PvpB
        strValores = strValores & "; " & I44PvpD
        strValores = strValores & "; " & I44PvpBN
        strValores = strValores & "; " & I44PvpDN
        strValores = strValores & "; " & I44Bru
        strValores = strValores & "; " & I44Dc1
        strValores = strValores & "; " & I44Dc2
        strValores = strValores & "; " & I44Sub
        strValores = strValores & "; " & I44Imv
        strValores = strValores & "; " & I44Net
        strValores = strValores & "; " & I44BruD
        strValores = strValores & "; " & I44Dc1D
        strValores = strValores & "; " & I44Dc2D
        strValores = strValores & "; " & I44SubD
        strValores = strValores & "; " & I44ImvD
        strValores = strValores & "; " & I44NetD
        strValores = strValores & "; " & I44Dc1P
        strValores = strValores & "; " & I44Dc2P
        strValores = strValores & "; " & I44ImvP
        strValores = strValores & "; '" & Replace(I44Ori, "'", "''") & "'"
        strValores = strValores & "; " & I44NroV
        strValores = strValores & "; " & I44GuiN
        strValores = strValores & "; " & I44St1
        strValores = strValores & "; " & I44St2
        strValores = strValores & "; '" & Replace(I44Mot, "'", "''") & "'"
        strValores = strValores & "; " & I44Err
        strValores = strValores & ")"
        '---------------------
        strValores = Separadores(strValores)
        '---------------------
        IOerror = SaguFact.Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub
    ''' <summary>
    ''' Dt44 must already be loaded. Each line with I44St1 = 9 takes the document header values from
    ''' pWW43, gets status 0 and is inserted. Only the fields change, so the Dt44 row itself keeps
    ''' status 9.
    ''' </summary>
    Public Sub GrabaFromDt(ByRef pWW43 As clInv43)
        Dim wr As DataRow
        Dim bHuboError As Boolean = False
        ww43 = pWW43
        ' I43Srv starts as "S" and ends as "S" only if every line written has I44Tda = 9; a single
        ' line with another value turns it to "N".
        ww43.I43Srv = "S"
        For Each wr In Dt44.Rows
            Call CargarRegistro(wr)
            If I44St1 = 9 Then
                I44IDER = ww43.I43IDER
                I44Cia = ww43.I43Cia
                I44Age = ww43.I43Age
                I44Doc = ww43.I43Doc
                I44Que = ww43.I43Que
                I44Aut = ww43.I43Aut
                I44Feh = ww43.I43Feh
                I44Trn = ww43.I43Trn
                I44Rel = ww43.I43Rel

                I44Clt = ww43.I43Clt
                I44Ven = ww43.I43Ven
                I44Div = ww43.I43Div

                I44Mda = ww43.I43Mda

                I44St1 = 0
                If I44Tda <> 9 Then
                    ww43.I43Srv = "N"
                End If

                Call GrabaReg()
                ' GrabaReg overwrites IOerror each time, so bHuboError remembers an earlier
                ' failure that a later successful line would otherwise hide.
                If IOerror Then bHuboError = True
            End If
        Next
        If bHuboError Then IOerror = True
    End Sub
    ''' <summary>
    ''' Rebuilds the filter from the current key fields, then updates with whatever SET text the
    ''' caller placed in strValores.
    ''' </summary>
    Public Sub ModificarStatus()
        IOerror = False
        Call Arma_filtro()
        Call Modificar()
    End Sub
    ''' <summary>
    ''' Updates with the current strFiltro as it stands, so the caller must set it (ModificarStatus
    ''' and Colocar_Numero_44IdeR1 do).
    ''' </summary>
    Public Sub Modificar()
        IOerror = False
        strTabla = tInv44Mov
        '---------------------
        strValores = Replace(strValores, ",", ".")
        strValores = Replace(strValores, ";", ",")
        '---------------------
        IOerror = SaguFact.Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub
    Public Sub EliminaReg()
        IOerror = False
        strTabla = tInv44Mov
        ' The delete filter comes from the key fields; with only I44Cia set it is just "I44CIA =
        ' n", which covers every line of that company.
        Call Arma_filtro()
        IOerror = SaguFact.Conex.DeltDatos(strTabla, strFiltro)
    End Sub
    ''' <summary>
    ''' Stages the current fields as a new row in Dt44 without touching the database; GrabaFromDt
    ''' inserts it later because I44St1 is set to 9.
    ''' </summary>
    Public Sub AgregaRegistro()
        I44DctB = I44Dc1 + I44Dc2
        I44DctD = I44Dc1D + I44Dc2D
        ' The discounts are added to the gross amount: with Bru 100, Dc1 -10 and Dc2 -5, DctB is
        ' -15 and Sub is 85.
        I44Sub = I44Bru + I44DctB
        I44SubD = I44BruD + I44DctD


        I44Seq = 1
        ' The sequence follows the rows already in Dt44: with 3 rows the new line gets I44Seq 4.
        If Me.Dt44 IsNot Nothing Then I44Seq = Dt44.Rows.Count + 1
        Dim wr As DataRow = Dt44.NewRow
        wr("I44IDER") = I44IDER
        wr("I44IDER1") = I44IDER1
        wr("I44Cia") = I44Cia
        wr("I44Age") = I44Age
        wr("I44Doc") = I44Doc
        wr("I44Que") = I44Que
        wr("I44Aut") = I44Aut
        wr("I44Feh") = I44Feh
        wr("I44Trn") = I44Trn
        wr("I44Rel") = I44Rel
        wr("I44Clt") = I44Clt
        wr("I44Ven") = I44Ven
        wr("I44Div") = I44Div
        wr("I44Lpr") = I44Lpr
        wr("I44Mda") = I44Mda
        wr("I44Inv") = I44Inv
        wr("I44Tip") = I44Tip
        wr("I44Cod") = I44Cod
        wr("I44Prv") = I44Prv
        wr("I44Fab") = I44Fab
        wr("I44Ser") = I44Ser
        wr("I44Vcm") = I44Vcm
        wr("I44Seq") = I44Seq
        wr("I44Tda") = I44Tda
        wr("I44Tdx") = I44Tdx
        wr("I44Fx2") = I44Fx2
        '-----------------------------------
        wr("I44Cpe") = I44Cpe
        wr("I44Can") = I44Can
        wr("I44Pvp") = I44Pvp
        wr("I44Pvu") = I44Pvu
        wr("I44PvpB") = I44PvpB
        wr("I44PvpD") = I44PvpD
        wr("I44PvpBn") = I44PvpBN
        wr("I44PvpDn") = I44PvpDN
        wr("I44Bru") = I44Bru
        wr("I44Dc1") = I44Dc1
        wr("I44Dc2") = I44Dc2
        wr("I44Sub") = I44Sub
        wr("I44Imv") = I44Imv
        wr("I44Net") = I44Net
        wr("I44BruD") = I44BruD
        wr("I44Dc1D") = I44Dc1D
        wr("I44Dc2D") = I44Dc2D
        wr("I44SubD") = I44SubD
        wr("I44ImvD") = I44ImvD
        wr("I44NetD") = I44NetD
        wr("I44Dc1P") = I44Dc1P
        wr("I44Dc2P") = I44Dc2P
        wr("I44ImvP") = I44ImvP
        wr("I44Ori") = I44Ori
        wr("I44NroV") = I44NroV
        wr("I44GuiN") = I44GuiN
        wr("I44St1") = 9
        wr("I44St2") = 0
        wr("I44Mot") = 0
        wr("I44Err") = 0

        ' These columns exist in Dt44 only when it came from LeeReg, whose select adds I44DctB,
        ' I44DctD and I21Nam.
        wr("I44DctB") = I44DctB
        wr("I44DctD") = I44DctD

        wr("I21Nam") = I21Nam

        Dt44.Rows.Add(wr)
        ' AcceptChanges leaves the new row marked unchanged, so Dt44 carries no pending change
        ' state; rows are found again by status 9.
        Dt44.AcceptChanges()
    End Sub
    ''' <summary>
    ''' Gives each line of header pIdeR that has no I44IDER1 its own number. The filter also keeps
    ''' I44CIA and any non-zero Age, Doc, Clt, Tip, Cod or Prv still held in the fields.
    ''' </summary>
    Public Sub Colocar_Numero_44IdeR1(ByVal pIdeR As Integer)
        I44IDER = pIdeR
        I44IDER1 = 0
        Con_Existencia = False
        strFiltro = ""
        Call LeeReg()
        Dim wr As DataRow
        ' With no lines found the fields keep the values they had before the read.
        If Dt44.Rows.Count < 1 Then Exit Sub

        For Each wr In Dt44.Rows
            Call CargarRegistro(wr)
            If I44IDER1 = 0 Then
                ' I44IDER1 goes to Nuevo_Numero with the I00IDE2 counter name, and whatever it
                ' holds afterwards is what the update writes.
                Call Nuevo_Numero_Ide44()
                ' The line is found by header, product key and sequence, so only that line
                ' gets this update.
                strFiltro = "I44IdeR = " & I44IDER & " AND I44TIP = " & I44Tip & " AND I44COD = " & I44Cod & " AND I44PRV = " & I44Prv & " AND I44SEQ = " & I44Seq
                strValores = "I44IdeR1 = " & I44IDER1
                Call Modificar()
            End If
        Next
    End Sub
    ''' <summary>
    ''' Asks for a number only while I44IDER1 is 0, so a line that already has one keeps it.
    ''' </summary>
    Private Sub Nuevo_Numero_Ide44()
        If I44IDER1 = 0 Then Call SaguFact.FacDTMem.ww00a.Nuevo_Numero(I44IDER1, "I00IDE2")
    End Sub
    '--------------------------------------------------------------------------------------------------------------------------------------------------
End Class
