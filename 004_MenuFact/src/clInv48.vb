' Holds one detail line of a sales quotation in public fields and moves lines between those
' fields, the in-memory table Dt48 and the INV48MOV table through Conex. Lines are collected in
' Dt48 by AgregaRegistro or LeeReg. GrabaFromDt then inserts each of them under the header keys
' taken from a clInv47 object. LeeEsp1 instead fills Dt48 in a display shape, with joined
' descriptions, summed discounts and recomputed unit prices. strValores and strFiltro are public,
' so a caller sets them before Modificar, and every write reports through IOerror.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports SaguFact

Public Class clInv48
    Public strTabla As String
    Public strCampos As String
    Public strValores As String, strFiltro As String
    Public strOrden As String

    Public Dt48 As DataTable = Nothing

    Public Existe As Boolean = False
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    Public TxtError As String = ""
    Public PrgTitulo As String = " ClInv48 - Cotizacion de Productos Venta (Detalle)"

    Public I48Cia As Integer = 0
    Public I48Age As Integer = 0
    Public I48Doc As Integer = 0
    Public I48Div As Integer = 0
    Public I48Lpr As Integer = 0
    Public I48Inv As Integer = 0
    Public I48Tip As Integer = 0
    Public I48Cod As Integer = 0
    Public I48Prv As Integer = 0
    Public I48Fab As String = " "
    Public I48Tda As Integer = 0
    Public I48Inp As Integer = 0
    Public I48Nam As String = " "
    Public I48Tx1 As String = " "
    Public I48Tx2 As String = " "
    Public I48Can As Decimal = 0
    Public I48Pvu As Decimal = 0
    Public I48Pvp As Decimal = 0
    Public I48Bru As Decimal = 0
    Public I48Dc1 As Decimal = 0
    Public I48Dc2 As Decimal = 0
    Public I48Imv As Decimal = 0
    Public I48Net As Decimal = 0
    Public I48BruD As Decimal = 0
    Public I48Dc1D As Decimal = 0
    Public I48Dc2D As Decimal = 0
    Public I48ImvD As Decimal = 0
    Public I48NetD As Decimal = 0
    Public I48Dc1P As Decimal = 0
    Public I48Dc2P As Decimal = 0
    Public I48ImvP As Decimal = 0
    Public I48Err As String = " "

    Private tInv20p As String = "INV20PRD "
    Private tInv47h As String = "INV47HED "
    Private tInv48m As String = "INV48MOV "
    Private tClt01a As String = "CLT01 "

    Sub New()
        ' Under engine 3 every table name gets the P01LInvD prefix, untrimmed here; the company
        ' always defaults to the session company.
        If parCualMotor = 3 Then
            tInv20p = SegSagu.wp01a.P01LInvD + "." + tInv20p
            tInv47h = SegSagu.wp01a.P01LInvD + "." + tInv47h
            tInv48m = SegSagu.wp01a.P01LInvD + "." + tInv48m
            tClt01a = SegSagu.wp01a.P01LInvD + "." + tClt01a
        End If
        I48Cia = FacDTMem.ww01a.I01Cia
    End Sub

    Sub LeeReg()
        Existe = False
        ' The alias a is appended to the table name so the column list can be a.*.
        strTabla = tInv48m + "a "
        strCampos = "a.*"
        ' Company is always filtered; agency, document and product narrow the read only when
        ' positive. For example, Cia 1, Doc 25, Age 0 and Tip 0 give I48CIA=1 and I48DOC=25.
        strFiltro = "I48CIA=" + I48Cia.ToString
        If I48Age > 0 Then strFiltro += " and I48AGE=" + I48Age.ToString
        If I48Doc > 0 Then strFiltro += " and I48DOC=" + I48Doc.ToString
        ' A product is identified by I48Tip, I48Cod and I48Prv together, so a positive Tip also
        ' filters on Cod and Prv even when they are zero.
        If I48Tip > 0 Then strFiltro += " AND I48TIP=" + I48Tip.ToString + " AND I48COD=" + I48Cod.ToString + " AND I48PRV=" + I48Prv.ToString

        strOrden = "Order by I48Cia, I48Age, I48Doc, I48Inp"
        Dt48 = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt48.Rows.Count > 0 Then
            Existe = True ' Encontro el maestro
            Dim wr As DataRow = Dt48.Rows(0)
            CargarRegistro(wr)
        End If
    End Sub

    ''' <summary>
    ''' Numeric columns are converted straight into typed fields, so a DBNull in any of them throws;
    ''' text columns read DBNull as empty.
    ''' Only I48Nam is trimmed.
    ''' </summary>
    Sub CargarRegistro(ByRef wr As DataRow)
        I48Cia = wr("I48Cia")
        I48Age = wr("I48Age")
        I48Doc = wr("I48Doc")
        I48Div = wr("I48Div")
        I48Lpr = wr("I48Lpr")
        I48Inv = wr("I48Inv")
        I48Tip = wr("I48Tip")
        I48Cod = wr("I48Cod")
        I48Prv = wr("I48Prv")
        I48Fab = wr("I48Fab").ToString
        I48Tda = wr("I48Tda")
        I48Inp = wr("I48Inp")
        I48Nam = wr("I48Nam").ToString.trim
        I48Tx1 = wr("I48Tx1").ToString
        I48Tx2 = wr("I48Tx2").ToString
        I48Can = wr("I48Can")
        I48Pvu = wr("I48Pvu")
        I48Pvp = wr("I48Pvp")
        I48Bru = wr("I48Bru")
        I48Dc1 = wr("I48Dc1")
        I48Dc2 = wr("I48Dc2")
        I48Imv = wr("I48Imv")
        I48Net = wr("I48Net")
        I48BruD = wr("I48BruD")
        I48Dc1D = wr("I48Dc1D")
        I48Dc2D = wr("I48Dc2D")
        I48ImvD = wr("I48ImvD")
        I48NetD = wr("I48NetD")
        I48Dc1P = wr("I48Dc1P")
        I48Dc2P = wr("I48Dc2P")
        I48ImvP = wr("I48ImvP")
        I48Err = wr("I48Err").ToString
    End Sub

    Sub LeeEsp1()
        Existe = False
        strTabla = tInv48m + "a "
        ' Quantity comes back negated, I48Dct is the sum of both discounts, and I48Sub is gross
        ' plus both discounts; the same is done for the D amounts.
        strCampos = "I48Inp, I48Tip, I48Cod, I48Prv, I48Fab, 
                     Trim(I48Nam) As I48Nam,  
                     Trim(I48Tx1) as I48Tx1,
                     Trim(I48Tx2) as I48Tx2,
                     (I48Can * -1) as I48Can,
                     I48Pvp,
                     I48Bru, (I48Dc1+I48Dc2) as I48Dct, (I48Bru+I48Dc1+I48Dc2) as I48Sub, 
                     I48Imv, I48Net,  
                     I48PVU, 
                     I48BruD, (I48Dc1D+I48Dc2D) As I48DctD, (I48BruD+I48Dc1D+I48Dc2D) As I48SubD,  
                     I48ImvD, I48NetD, I48ImvP "
        strFiltro = "I48CIA=" + I48Cia.ToString + " And I48AGE=" + I48Age.ToString + " And I48DOC=" + I48Doc.ToString
        strOrden = "Order by I48Inp, I48Fab"
        Dt48 = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt48.Rows.Count > 0 Then
            Existe = True ' Encontro el maestro
            Dim sNam As String
            For Each wr In Dt48.Rows
                ' DBNull texts are replaced first so the Trim and concatenations below never meet
                ' a null; an empty name shows as *.
                If IsDBNull(wr("I48Nam")) Then wr("I48Nam") = "*"
                If IsDBNull(wr("I48Tx1")) Then wr("I48Tx1") = " "
                If IsDBNull(wr("I48Tx2")) Then wr("I48Tx2") = " "
                sNam = wr("I48Tx1").trim
                ' Tx2 is appended only when Tx1 has text. For example, name A with an empty Tx1
                ' and a Tx2 of B stays A.
                If sNam.Length > 0 Then
                    wr("I48Nam") = wr("I48Nam") & " " & sNam
                    sNam = wr("I48Tx2").trim
                    If sNam.Length > 0 Then wr("I48Nam") = wr("I48Nam") & " " & sNam
                End If
                ' Revision de PrecioVenta
                If wr("I48Dct") <> 0 Then
                    If wr("I48Sub") <> 0 And wr("I48Can") <> 0 Then
                        wr("I48Pvp") = wr("I48Sub") / wr("I48Can")
                    End If
                End If
                ' Same rule for the D amounts, with the result written into I48Pvu.
                If wr("I48DctD") <> 0 Then
                    If wr("I48SubD") <> 0 And wr("I48Can") <> 0 Then
                        wr("I48Pvu") = wr("I48SubD") / wr("I48Can")
                    End If
                End If
            Next
            ' AcceptChanges marks the edited rows as unchanged, so Dt48 reads as loaded data
            ' rather than as pending edits.
            Dt48.AcceptChanges()
        End If
    End Sub

    Sub GrabaReg()
        strTabla = tInv48m
        strCampos = "(I48CIA, I48AGE, I48DOC,  I48Div, I48Lpr, I48Inv," &
                    " I48Tip, I48Cod, I48Prv, I48Fab, I48Tda, I48Inp," &
                    " I48Nam, I48Tx1, I48Tx2, I48Can, I48Pvu, I48Pvp, I48Bru, I48Dc1, I48Dc2," &
                    " I48Imv, I48Net, I48BruD, I48Dc1D, I48Dc2D, I48ImvD, I48NetD," &
                    " I48Dc1P, I48Dc2P, I48ImvP, I48Err)"
        ' Uses the same format as the price list insert: "; " separators and doubled quotes in
        ' text, then Separadores.
        strValores = "(" + I48Cia.ToString + "; " + I48Age.ToString + "; " + I48Doc.ToString + "; " + I48Div.ToString + "; " + I48Lpr.ToString + "; " + I48Inv.ToString +
                            "; " + I48Tip.ToString + "; " + I48Cod.ToString + "; " + I48Prv.ToString + "; '" + Replace(I48Fab, "'", "''") +
                            "'; " + I48Tda.ToString + "; " + I48Inp.ToString + "; '" + Replace(I48Nam, "'", "''") + "'; '" + Replace(I48Tx1, "'", "''") + "'; '" + Replace(I48Tx2, "'", "''") +
                            "'; " + I48Can.ToString + "; " + I48Pvu.ToString + "; " + I48Pvp.ToString + "; " + I48Bru.ToString + "; " + I48Dc1.ToString + "; " + I48Dc2.ToString +
                            "; " + I48Imv.ToString + "; " + I48Net.ToString + "; " + I48BruD.ToString + "; " + I48Dc1D.ToString + "; " + I48Dc2D.ToString +
                            "; " + I48ImvD.ToString + "; " + I48NetD.ToString + "; " + I48Dc1P.ToString + "; " + I48Dc2P.ToString + "; " + I48ImvP.ToString + "; '" + Replace(I48Err, "'", "''") + "')"
        strValores = Separadores(strValores)
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub

    ''' <summary>
    ''' Each row is loaded into the fields, rekeyed to the header's company, agency, document and
    ''' division, and inserted. A failure does not stop the loop, and IOerror ends true if any
    ''' insert failed. I47Srv is set to N as soon as one line has I48Tda other than 9, and it is
    ''' never set back here.
    ''' </summary>
    Sub GrabaFromDt(ByRef pWW47 As clInv47)
        Dim hayFallo As Boolean = False
        For Each wr As DataRow In Dt48.Rows
            CargarRegistro(wr)
            I48Cia = pWW47.I47Cia
            I48Age = pWW47.I47Age
            I48Doc = pWW47.I47Doc
            I48Div = pWW47.I47Div
            If I48Tda <> 9 Then pWW47.I47Srv = "N"
            GrabaReg()
            If IOerror Then hayFallo = True
        Next
        IOerror = hayFallo
    End Sub

    Sub Modificar()
        IOerror = False
        strTabla = tInv48m
        ' Commas become points before semicolons become commas; in the other order the new
        ' separators would also turn into points. For example, I48Can = 2,5; I48Net = 10 becomes
        ' I48Can = 2.5, I48Net = 10.
        strValores = Replace(strValores, ",", ".")
        strValores = Replace(strValores, ";", ",")
        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub

    Sub EliminaReg()
        IOerror = False
        strTabla = tInv48m
        ' Without a positive I48Tip this deletes every line of the document; with one, it deletes
        ' only the lines of that product.
        strFiltro = "I48CIA=" + I48Cia.ToString + " and I48AGE=" + I48Age.ToString + " and I48DOC=" + I48Doc.ToString
        If I48Tip > 0 Then strFiltro += " AND I48TIP=" + I48Tip.ToString + " AND I48COD=" + I48Cod.ToString + " AND I48PRV=" + I48Prv.ToString
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
    End Sub

    Sub AgregaRegistro()
        ' The line is numbered as the next position in Dt48, so 3 existing rows give 4; the field
        ' keeps that value after the call.
        I48Inp = 1
        If Dt48 IsNot Nothing Then I48Inp = Dt48.Rows.Count + 1
        ' Before any read, the line goes into an empty table with the columns LeeReg returns.
        If Dt48 Is Nothing Then Dt48 = Conex.LeerDatos(tInv48m + "a ", "a.*", "1 = 0", "")

        Dim wr As DataRow
        wr = Dt48.NewRow
        wr("I48Cia") = I48Cia
        wr("I48Age") = I48Age
        wr("I48Doc") = I48Doc
        wr("I48Div") = I48Div
        wr("I48Lpr") = I48Lpr
        wr("I48Inv") = I48Inv
        wr("I48Tip") = I48Tip
        wr("I48Cod") = I48Cod
        wr("I48Prv") = I48Prv
        wr("I48Fab") = I48Fab
        wr("I48Tda") = I48Tda
        wr("I48Inp") = I48Inp
        wr("I48Nam") = I48Nam
        wr("I48Tx1") = I48Tx1
        wr("I48Tx2") = I48Tx2
        wr("I48Can") = I48Can
        wr("I48Pvu") = I48Pvu
        wr("I48Pvp") = I48Pvp
        wr("I48Bru") = I48Bru
        wr("I48Dc1") = I48Dc1
        wr("I48Dc2") = I48Dc2
        wr("I48Imv") = I48Imv
        wr("I48Net") = I48Net
        wr("I48BruD") = I48BruD
        wr("I48Dc1D") = I48Dc1D
        wr("I48Dc2D") = I48Dc2D
        wr("I48ImvD") = I48ImvD
        wr("I48NetD") = I48NetD
        wr("I48Dc1P") = I48Dc1P
        wr("I48Dc2P") = I48Dc2P
        wr("I48ImvP") = I48ImvP
        wr("I48Err") = I48Err
        ' The row exists only in memory and AcceptChanges leaves it unchanged; GrabaFromDt is what
        ' writes Dt48 to the database.
        Dt48.Rows.Add(wr)
        Dt48.AcceptChanges()
    End Sub

End Class
