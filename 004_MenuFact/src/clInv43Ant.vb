''' <summary>
''' Records one sales document in inventory tables: a header row in Inv43Hed, one Inv44Mov row for
''' each line of the supplied line table, and INV36MOV rows for the serial entries that match each
''' line. FactIn4301gxx is the single entry point. It copies its arguments into class fields, then
''' runs the transaction lookup, document numbering, header preparation and line reading in that
''' order, skipping each step once HayError is set. Each line write adds into the header totals, and
''' the header is written last from those sums. The steps talk only through class-level fields, so
''' each call relies on Prepara43 resetting them first.
''' </summary>
Public Class clInv43Ant

    ''' <summary>
    ''' Rebuilt at the end of every FactIn4301gxx call. Because the function returns "OK" even after
    ''' a failed write, a caller learns of a failure only through TxtError here, which is a single
    ''' space on success.
    ''' </summary>
    Public RetornoIn4301g As RetornoIn4301g = Nothing

    Dim ww04 As clInv04p

    Private PrgTitulo As String = " IN4301g - Venta de Productos y Servicios"

    Private DtInv05 As DataTable
    Private DtInv22 As DataTable
    Private DtInv36 As DataTable
    Private DtInv44 As DataTable

    Private Fila44 As DataRow

    Dim TxtError As String
    ''' <summary>
    ''' SavLpr is the pLpr argument, written as I44Lpr on every line.
    ''' </summary>
    Dim SavDoc, SavLpr As Integer
    ''' <summary>
    ''' Sent as I44Inv on every line; nothing in this class changes it from 0.
    ''' </summary>
    Dim SavInv As Integer = 0

    ''' <summary>
    ''' Shared register id: fetched once per document in LeeTabla44a and written both as the
    ''' header's I43IDER and as I44IDER on every line, which ties the line rows to the header.
    ''' </summary>
    Dim I43IDER As Integer = 0
    Dim I43Cia, I43Age As Integer
    Dim I43Doc As Integer = 0
    ''' <summary>
    ''' Copied from I05Pqd of the matching transaction row; if no row matches it keeps its previous
    ''' value, which is 0 on a fresh instance.
    ''' </summary>
    Dim I43Que As Integer = 0
    Dim I43Aut As Integer = 0
    Dim I43Feh, I43Trn As String
    Dim I43Rel As Integer = 0
    Dim I43Clt As Integer
    Dim I43Ven As Integer = 0
    Dim I43Div As Integer = 0
    Dim I43Mda As String
    Dim I43Taz As Decimal = 0
    ''' <summary>
    ''' Taken from I05Cor; Prepara43 turns every value except 1 into 6, so only 1 or 6 reaches the
    ''' header.
    ''' </summary>
    Dim I43Pag As Integer
    Dim I43Cut As Integer = 0
    Dim I43Dec As Integer = 0
    Dim I43Vcm As String
    Dim I43Fpi As Integer = 1
    Dim I43Itm As Integer = 0
    Dim I43Cos As Decimal = 0
    Dim I43CosD As Decimal = 0
    Dim I43Imp As Decimal = 0
    Dim I43ImpD As Decimal = 0
    Dim I43Bru, I43Dc1, I43Dc2, I43Imv, I43Net As Decimal
    Dim I43BruD, I43Dc1D, I43Dc2D, I43ImvD, I43NetD As Decimal
    Dim I43Prn As String = "N"
    Dim I43Gui As String = "N"
    Dim I43GuiN As Integer = 0
    ''' <summary>
    ''' Prepara43 sets it to "S", and it becomes "N" once any written line has I44Tda other than 9;
    ''' GrabaInv43 reads it to fill the I43Dp fields.
    ''' </summary>
    Dim I43Srv As String = " "
    Dim I43TrxT As Integer = 0
    Dim I43IsgT As String = "-"
    Dim I43IexT, I43IxxT As Integer
    Dim I43CapT As String = "N"
    Dim I43ChkT As String = "S"
    Dim I43OriT As String = "2"
    Dim I43St1 As Integer = 0
    Dim I43St2 As Integer = 0
    Dim I43St3 As Integer = 0
    Dim I43Err As Integer = 0
    Dim I43Cla As String
    Dim I43Cx1 As Integer = 0
    Dim I43Cxe As String = " "
    Dim I43Cxf As String = " "
    Dim I43Cxn As String = " "
    Dim I43Dp1 As Integer = 0
    Dim I43Dpe As String = " "
    Dim I43Dpf As String = " "
    Dim I43Dpn As String = " "

    Dim I44IDER As Integer = 0
    Dim I44IDER1 As Integer = 0
    Dim I44Tip, I44Cod, I44Prv As Integer
    Dim I44Fab As String
    Dim I44Ser As String = " "
    Dim I44Vcm As String
    Dim I44Seq, I44Tda, I44Tdx, I44Fx2 As Integer
    Dim I44Cpe, I44Can As Decimal
    Dim I44Cos As Decimal = 0
    Dim I44Imp As Decimal = 0
    Dim I44Cot As Decimal = 0
    Dim I44Imt As Decimal = 0
    Dim I44CosD As Decimal = 0
    Dim I44ImpD As Decimal = 0
    Dim I44CotD As Decimal = 0
    Dim I44ImtD As Decimal = 0
    Dim I44Pvu, I44Pvp, I44Bru, I44Dc1, I44Dc2, I44Imv, I44Net As Decimal
    Dim I44BruD, I44Dc1D, I44Dc2D, I44ImvD, I44NetD As Decimal
    Dim I44Dc1P, I44Dc2P, I44ImvP As Decimal
    Dim I44Ori As String
    Dim I44NroV As Integer
    Dim I44GuiN As Integer

    ''' <summary>
    ''' Set from p3444: 34 selects the I34 column names when reading lines, and any other value
    ''' selects the I44 names.
    ''' </summary>
    Dim CualTabla As Integer

    ''' <summary>
    ''' Shared buffers: GrabaInv43 and GrabaInv44 fill them and WriteData sends them, so only one
    ''' statement can be in progress at a time.
    ''' </summary>
    Dim StrTabla, StrCampos, StrFiltro, StrOrden, StrValores As String

    ''' <summary>
    ''' Set only from the result of WritDatos, where True is treated as a failed write; it gates
    ''' every later step.
    ''' </summary>
    Dim HayError As Boolean

    ''' <summary>
    ''' pDt05 holds transaction settings, pDt44 the lines and pDt36 the serial entries. pDt05 and
    ''' pDt44 are copied with DataTable.Copy, while pDt36 is only read through Select. The function
    ''' always returns "OK"; the outcome is in RetornoIn4301g.
    ''' </summary>
    Public Function FactIn4301gxx(pCia As Integer, pAge As Integer, pClt As Integer, pDoc As Integer, pFeh As String,
                                  pVen As Integer, pDiv As Integer, pMda As String,
                                  pLpr As Integer, pTrn As Integer,
                                  pDt05 As DataTable, pDt44 As DataTable, pDt36 As DataTable, p3444 As Integer) As String

        I43Cia = pCia : I43Age = pAge : I43Clt = pClt : I43Doc = pDoc : SavDoc = pDoc
        I43Feh = pFeh : I43Ven = pVen : I43Div = pDiv : I43Mda = pMda : SavLpr = pLpr
        ' Held as text because it is concatenated into the filter in UbicaTrn05 and into both
        ' insert statements.
        I43Trn = CStr(pTrn)
        DtInv05 = pDt05.Copy
        DtInv36 = pDt36
        DtInv44 = pDt44.Copy
        CualTabla = p3444

        ' Reset on every call so that an error left by an earlier document on this instance cannot
        ' block the steps.
        HayError = False

        ' HayError is set only by database writes, and those happen inside LeeTabla44a, so the
        ' guards before that step always pass.
        If Not HayError Then
            UbicaTrn05()
        End If

        If Not HayError Then
            UbicaDocumento()
        End If

        If Not HayError Then
            EliminaAnterior()
        End If

        If Not HayError Then
            Prepara43()
        End If

        If Not HayError Then
            LeeTabla44a()
        End If

        ' On failure the message is shown here and also kept in TxtError for the caller.
        If HayError Then
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            TxtError = " "
        End If

        ' A new object replaces the previous one on every call, failures included. It carries the
        ' company, agency, client, document and I43Que values that were actually used.
        RetornoIn4301g = New RetornoIn4301g
        RetornoIn4301g.I43Cia = I43Cia
        RetornoIn4301g.I43Age = I43Age
        RetornoIn4301g.I43Clt = I43Clt
        RetornoIn4301g.I43Doc = I43Doc
        RetornoIn4301g.I43Que = I43Que
        RetornoIn4301g.I43Aut = I43Aut
        RetornoIn4301g.TxtError = TxtError

        Return "OK"

    End Function

    Private Sub UbicaTrn05()

        Dim DtFil44 As DataRow()
        Dim TmpFiltro As String
        Dim I As Integer

        ' The Select narrows the rows and the loop compares again in code. If several rows match,
        ' the last row's settings win. If none matches, the fields set here keep their earlier
        ' values.
        TmpFiltro = "I05Trn=" & I43Trn
        DtFil44 = DtInv05.Select(TmpFiltro)
        For I = 0 To DtFil44.GetUpperBound(0)
            If I43Trn = DtFil44(I).Item("I05Trn") Then
                I43Que = DtFil44(I).Item("I05Pqd")
                I43TrxT = DtFil44(I).Item("I05Trx")
                I43IsgT = DtFil44(I).Item("I05Isg")
                I43IexT = DtFil44(I).Item("I05Iex")
                I43IxxT = DtFil44(I).Item("I05Ixx")
                I43CapT = DtFil44(I).Item("I05Cap")
                I43ChkT = DtFil44(I).Item("I05Chk")
                I43OriT = DtFil44(I).Item("I05Ori")
                I43Pag = DtFil44(I).Item("I05Cor")
            End If
        Next

    End Sub

    Private Sub UbicaDocumento()

        ' Nuevo_Numero is called only when the document number is 0. A nonzero pDoc is used as
        ' given for the header, every line and RetornoIn4301g.
        If I43Doc = 0 Then SaguFact.FacDTMem.ww00a.Nuevo_Numero(I43Doc, "I00IDE5")

    End Sub

    Private Sub EliminaAnterior()

    End Sub

    Private Sub Prepara43()

        ' Every header field is reset before each document, because the fields outlive a call on
        ' this instance and GrabaInv44 adds line totals into them. Setting I43IDER to 0 also makes
        ' LeeTabla44a fetch a new id.
        I43IDER = 0
        I43Rel = 0
        I43Taz = 0
        ' For example, an I05Cor of 1 stays 1 and fills the I43Cx fields below, while 0, 2 or 3
        ' all become 6.
        If I43Pag <> 1 Then
            I43Pag = 6
        End If
        I43Cut = 0
        I43Dec = 0
        I43Vcm = I43Feh
        I43Fpi = 1
        I43Itm = 0
        I43Cos = 0 : I43CosD = 0 : I43Imp = 0 : I43ImpD = 0
        I43Bru = 0 : I43Dc1 = 0 : I43Dc2 = 0 : I43Imv = 0 : I43Net = 0
        I43BruD = 0 : I43Dc1D = 0 : I43Dc2D = 0 : I43ImvD = 0 : I43NetD = 0
        I43Prn = "N" : I43Gui = "N" : I43GuiN = 0
        I43Srv = "S"
        I43St1 = 0 : I43St2 = 0 : I43St3 = 0 : I43Err = 0
        ' I43Cla is set here, but GrabaInv43 fills the I43Cla column from P03aNombre read again at
        ' write time.
        I43Cla = SaguFact.SegSagu.Wp03a.P03aNombre.Trim
        I43Cx1 = 0 : I43Cxe = " " : I43Cxf = I43Feh : I43Cxn = " "
        ' Only I43Pag = 1 fills the I43Cx block with code 8 and fixed texts; otherwise those
        ' fields stay blank except the date in I43Cxf.
        If I43Pag = 1 Then
            I43Cx1 = 8 : I43Cxe = "Venta Contado " : I43Cxn = "Aprobado por Sistema"
        End If
        ' The I43Dp block starts blank with the document date, and GrabaInv43 fills it only when
        ' I43Srv is still "S".
        I43Dp1 = 0 : I43Dpe = " " : I43Dpf = I43Feh : I43Dpn = " "

    End Sub

    Private Sub LeeTabla44a()

        Dim jj As Object

        ' This is always true after Prepara43, so each document gets a fresh id from
        ' NuevoNumeroIdeRegINV.
        If I43IDER = 0 Then
            I43IDER = SaguFact.FacDTMem.NuevoNumeroIdeRegINV()
        End If

        ' The fields here are class-level, so the fields read in only one branch are set back to
        ' their initial values at the start of each row. The "34" branch does not read Seq,
        ' Tdx, Cpe, prices, discounts, Ori or NroV. Neither branch reads I44CosD.
        For Each jj In DtInv44.Rows
            I44Ser = " " : I44Seq = 0 : I44Tdx = 0 : I44Cpe = 0 : I44Cos = 0 : I44Imp = 0 : I44ImpD = 0
            I44Pvu = 0 : I44Pvp = 0 : I44Bru = 0 : I44Dc1 = 0 : I44Dc2 = 0 : I44Imv = 0 : I44Net = 0
            I44Dc1P = 0 : I44Dc2P = 0 : I44ImvP = 0 : I44Ori = Nothing : I44NroV = 0
            ' jj is an Object, so each Item call is late bound. A missing column, or a DBNull in a
            ' numeric column, raises an exception during conversion, and this class does not catch
            ' it.
            If CualTabla = 34 Then ' tiene un .34" que son campos diferentes
                I44Tip = jj.Item("I34Tip")
                I44Cod = jj.Item("I34Cod")
                I44Prv = jj.Item("I34Prv")
                I44Fab = jj.Item("I34Fab")
                I44Ser = jj.Item("I34Ser")
                ' Every line's I44Vcm is set to the document date, whatever the row holds.
                I44Vcm = I43Feh
                ' Even the 34 branch reads I44Tda and I44Fx2 under their I44 names, so the table
                ' must have both columns.
                I44Tda = jj.Item("I44Tda")
                I44Fx2 = jj.Item("I44Fx2")
                I44Can = jj.Item("I34Can")
                I44Cos = jj.Item("I34Cos")
                I44Imp = jj.Item("I34Imp")
                I44ImpD = jj.Item("I34ImpD")
            Else
                I44Tip = jj.Item("I44Tip")
                I44Cod = jj.Item("I44Cod")
                I44Prv = jj.Item("I44Prv")
                I44Fab = jj.Item("I44Fab")
                I44Vcm = I43Feh
                I44Seq = jj.Item("I44Seq")
                I44Tda = jj.Item("I44Tda")
                I44Tdx = jj.Item("I44Tdx")
                I44Fx2 = jj.Item("I44Fx2")
                I44Cpe = jj.Item("I44Cpe")
                I44Can = jj.Item("I44Can")
                I44Pvu = jj.Item("I44Pvu")
                I44Pvp = jj.Item("I44Pvp")
                I44Bru = jj.Item("I44Bru")
                I44Dc1 = jj.Item("I44Dc1")
                I44Dc2 = jj.Item("I44Dc2")
                I44Imv = jj.Item("I44Imv")
                I44Net = jj.Item("I44Net")
                I44Dc1P = jj.Item("I44Dc1P")
                I44Dc2P = jj.Item("I44Dc2P")
                I44ImvP = jj.Item("I44ImvP")
                I44Ori = jj.Item("I44Ori")
                I44NroV = jj.Item("I44NroV")
            End If
            ' A factor below 1 (0 or negative) is treated as 1, which also keeps the division
            ' below from dividing by zero.
            If I44Fx2 < 1 Then
                I44Fx2 = 1
            End If
            ' Cost and tax totals are cleared for each row, so the Else branch leaves them at 0
            ' when I44Can is 0.
            I44Cot = 0 : I44CotD = 0
            I44Imt = 0 : I44ImtD = 0
            ' With a factor of 1 the line totals are quantity times unit value: Can 24 and Cos
            ' 3.50 give Cot 84.00.
            If I44Fx2 = 1 Then
                I44Cot = I44Can * I44Cos
                I44CotD = I44Can * I44CosD
                I44Imt = I44Can * I44Imp
                I44ImtD = I44Can * I44ImpD
            Else
                ' Otherwise the quantity is first divided by the factor: Can 24, Fx2 12 and Cos
                ' 3.50 give (24 / 12) * 3.50 = 7.00. Decimal division keeps the fraction, so Can 6
                ' with Fx2 12 gives half of Cos.
                If I44Can <> 0 Then
                    I44Cot = (I44Can / I44Fx2) * I44Cos
                    I44CotD = (I44Can / I44Fx2) * I44CosD
                    I44Imt = (I44Can / I44Fx2) * I44Imp
                    I44ImtD = (I44Can / I44Fx2) * I44ImpD
                End If
            End If

            ' GrabaInv44 writes the line and, if that succeeds, its serial rows and the header
            ' sums. A failure in either write stops this loop.
            GrabaInv44()
            If HayError Then Exit For

        Next

        ' The header is written only if at least one line was written and no write failed. With
        ' an empty table, or after a failed write, no Inv43Hed row is created.
        If I43Itm > 0 AndAlso Not HayError Then
            GrabaInv43()
        End If

    End Sub


    ''' <summary>
    ''' Builds one insert for the header from the fields set by Prepara43 and summed by GrabaInv44.
    ''' The column list and the value list must keep the same order and count.
    ''' </summary>
    Private Sub GrabaInv43()

        ' If I43Srv is still "S", no written line had an I44Tda other than 9, so the I43Dp block
        ' gets code 8 and fixed texts.
        If I43Srv = "S" Then
            I43Dp1 = 8 : I43Dpe = "Solo Venta Servicios" : I43Dpf = I43Feh : I43Dpn = "Aprobado por Sistema"
        End If

        StrTabla = "Inv43Hed"
        StrCampos = "(I43IDER, I43CIA, I43AGE, I43DOC, I43QUE, I43AUT, "
        StrValores = "(" & I43IDER & "; " & I43Cia & "; " & I43Age & "; " & I43Doc & "; " & I43Que & "; " & I43Aut & "; "
        StrCampos += "I43Feh, I43Trn, I43Rel, "
        ' Text values are quoted and Replace doubles their single quotes, so a text such as a'b is
        ' sent as 'a''b'.
        StrValores += "'" & Replace(I43Feh, "'", "''") & "'; " & I43Trn & "; " & I43Rel & "; "
        StrCampos += "I43Clt, I43Ven, I43Div, I43Mda, I43Taz, "
        StrValores += I43Clt & "; " & I43Ven & "; " & I43Div & "; '" & Replace(I43Mda, "'", "''") & "'; " & I43Taz & "; "
        StrCampos += "I43Pag, I43Cut, I43Dec, I43Vcm, I43Fpi, "
        StrValores += I43Pag & "; " & I43Cut & "; " & I43Dec & "; '" & Replace(I43Vcm, "'", "''") & "'; " & I43Fpi & "; "
        StrCampos += "I43Itm, I43Cos, I43CosD, I43Imp, I43ImpD, "
        StrValores += I43Itm & "; " & I43Cos & "; " & I43CosD & "; " & I43Imp & "; " & I43ImpD & "; "
        StrCampos += "I43Bru, I43Dc1, I43Dc2, I43Imv, I43Net, "
        StrValores += I43Bru & "; " & I43Dc1 & "; " & I43Dc2 & "; " & I43Imv & "; " & I43Net & "; "
        StrCampos += "I43BruD, I43Dc1D, I43Dc2D, I43ImvD, I43NetD, "
        StrValores += I43BruD & "; " & I43Dc1D & "; " & I43Dc2D & "; " & I43ImvD & "; " & I43NetD & "; "
        StrCampos += "I43Prn, I43Gui, I43GuiN, I43Srv, "
        ' These flags skip Replace; they only ever hold literals set in this class.
        StrValores += "'" & I43Prn & "'; '" & I43Gui & "'; " & I43GuiN & "; '" & I43Srv & "'; "
        StrCampos += "I43TrxT, I43IsgT, I43IexT, I43IxxT, "
        StrValores += I43TrxT & "; '" & Replace(I43IsgT, "'", "''") & "'; " & I43IexT & "; " & I43IxxT & "; "
        StrCampos += "I43CapT, I43ChkT, I43OriT, "
        ' I43OriT is written without quotes, unlike the other I05 text settings around it.
        StrValores += "'" & Replace(I43CapT, "'", "''") & "'; '" & Replace(I43ChkT, "'", "''") & "'; " & I43OriT & "; "
        StrCampos += "I43St1, I43St2, I43St3, I43Err, I43Cla, "
        StrValores += I43St1 & "; " & I43St2 & "; " & I43St3 & "; " & I43Err & "; '" & Replace(SaguFact.SegSagu.Wp03a.P03aNombre.Trim, "'", "''") & "'; "
        StrCampos += "I43Cx1, I43Cxe, I43Cxf, I43Cxn, "
        StrValores += I43Cx1 & "; '" & I43Cxe & "'; '" & Replace(I43Cxf, "'", "''") & "'; '" & I43Cxn & "'; "
        StrCampos += "I43Dp1, I43Dpe, I43Dpf, I43Dpn)"
        StrValores += I43Dp1 & "; '" & I43Dpe & "'; '" & Replace(I43Dpf, "'", "''") & "'; '" & I43Dpn & "')"

        WriteData()

        ' The message names the document and the client; a successful write leaves TxtError
        ' untouched here.
        If HayError Then
            TxtError = " El Documento: Cia:" & I43Cia.ToString
            TxtError += ", Age:" & I43Age.ToString
            TxtError += ", Doc:" & I43Doc.ToString
            TxtError += ", Clt:" & I43Clt.ToString
            TxtError += ", Trn:" & I43Trn.ToString
            TxtError += vbCrLf & " NO PUDO SER GRABADO EN LA TABLA Inv43HED. AVISE DE INMEDIATO A SISTEMAS"
        End If

    End Sub

    ''' <summary>
    ''' Writes one Inv44Mov row from the current line fields. Only if that works does it write the
    ''' line's INV36MOV rows and add the line into the header totals.
    ''' </summary>
    Private Sub GrabaInv44()

        StrTabla = "Inv44Mov"
        ' Each line gets its own I44IDER1 while sharing I43IDER with the header. The same I44IDER1
        ' is passed to GrabaInv36 as the I36IDER of the serial rows.
        I44IDER1 = SaguFact.FacDTMem.NuevoNumeroIdeRegINV()
        StrCampos = "(I44IDER, I44IDER1, I44CIA, I44AGE, I44DOC, I44QUE, I44AUT, "
        StrValores = "(" & I43IDER & "; " & I44IDER1 & "; " & I43Cia & "; " & I43Age & "; " & I43Doc & "; " & I43Que & "; " & I43Aut & "; "
        StrCampos += "I44Feh, I44Trn, I44Rel, I44Clt, I44Ven, "
        StrValores += "'" & Replace(I43Feh, "'", "''") & "'; " & I43Trn & "; " & I43Rel & "; " & I43Clt & "; " & I43Ven & "; "
        StrCampos += "I44Div, I44Lpr, I44Mda, I44Inv, "
        StrValores += I43Div & "; " & SavLpr & "; '" & Replace(I43Mda, "'", "''") & "'; " & SavInv & "; "
        StrCampos += "I44Tip, I44Cod, I44Prv, I44Fab, "
        StrValores += I44Tip & "; " & I44Cod & "; " & I44Prv & "; '" & Replace(I44Fab, "'", "''") & "'; '"
        StrCampos += "I44Ser, I44Vcm, I44Seq, "
        StrValores += Replace(I44Ser, "'", "''") & "'; '" & Replace(I44Vcm, "'", "''") & "'; " & I44Seq & "; "
        StrCampos += "I44Tda, I44Tdx, I44Fx2, "
        StrValores += I44Tda & "; " & I44Tdx & "; " & I44Fx2 & "; "
        StrCampos += "I44Cpe, I44Can, "
        ' The quantity is stored negated, so selling 5 units writes -5, while the cost and tax
        ' totals keep the sign computed in LeeTabla44a.
        StrValores += I44Cpe & "; " & I44Can * -1 & "; "
        StrCampos += "I44Cos, I44Imp, I44Cot, I44Imt, "
        StrValores += I44Cos & "; " & I44Imp & "; " & I44Cot & "; " & I44Imt & "; "
        StrCampos += "I44CosD, I44ImpD, I44CotD, I44ImtD, "
        StrValores += I44CosD & "; " & I44ImpD & "; " & I44CotD & "; " & I44ImtD & "; "
        StrCampos += "I44Pvu, I44Pvp, "
        StrValores += I44Pvu & "; " & I44Pvp & "; "
        StrCampos += "I44Bru, I44Dc1, I44Dc2, I44Imv, I44Net, "
        StrValores += I44Bru & "; " & I44Dc1 & "; " & I44Dc2 & "; " & I44Imv & "; " & I44Net & "; "
        StrCampos += "I44BruD, I44Dc1D, I44Dc2D, I44ImvD, I44NetD, "
        StrValores += I44BruD & "; " & I44Dc1D & "; " & I44Dc2D & "; " & I44ImvD & "; " & I44NetD & "; "
        StrCampos += "I44Dc1P, I44Dc2P, I44ImvP, "
        StrValores += I44Dc1P & "; " & I44Dc2P & "; " & I44ImvP & "; '"
        StrCampos += "I44Ori, I44NroV, I44GuiN, I44St1, I44St2, I44Mot, I44Err)"
        ' I44GuiN, I44Mot and I44Err are fixed literals, and the status columns repeat the
        ' header's I43St1 and I43St2.
        StrValores += Replace(I44Ori, "'", "''") & "'; " & I44NroV & "; 0; " & I43St1 & "; " & I43St2 & "; ' '; 0)"

        WriteData()

        If HayError Then
            TxtError = " El Documento: Cia:" & I43Cia.ToString
            TxtError += ", Age:" & I43Age.ToString
            TxtError += ", Doc:" & I43Doc.ToString
            TxtError += ", Trn:" & I43Trn.ToString
            TxtError += vbCrLf & " NO PUDO SER GRABADO EN LA TABLA Inv44Mov. AVISE DE INMEDIATO A SISTEMAS"
        Else
            ' GrabaInv36 may set HayError. The totals below are still added, but LeeTabla44a then
            ' stops, the header is not written, and TxtError keeps the INV36MOV message.
            GrabaInv36(I44IDER1, I44Tip, I44Cod, I44Prv)
            ActualizaExistencia()
            ' Only lines written successfully are counted; LeeTabla44a needs this count above 0 to
            ' write the header.
            I43Itm += 1
            If I44Tda <> 9 Then
                I43Srv = "N"
            End If
            I43Cos += I44Cot
            I43CosD += I44CotD
            I43Imp += I44Imt
            I43ImpD += I44ImtD
            I43Bru += I44Bru
            I43Dc1 += I44Dc1
            I43Dc2 += I44Dc2
            I43Imv += I44Imv
            I43Net += I44Net
            I43BruD += I44BruD
            I43Dc1D += I44Dc1D
            I43Dc2D += I44Dc2D
            I43ImvD += I44ImvD
            I43NetD += I44NetD
        End If

    End Sub

    ''' <summary>
    ''' Writes every DtInv36 serial entry whose type, code and provider match the line into
    ''' INV36MOV, each with its own id. A line with no match writes nothing.
    ''' </summary>
    Private Sub GrabaInv36(pI43IDER As Integer, pI36TIP As Integer, pI36COD As Integer, pI36PRV As Integer)

        Dim TablaS As String = "INV36MOV"
        Dim CamposS As String = "(I36IDER, I36IDER1, I36CIA, I36AGE, I36DOC, I36QUE, I36AUT, I36TIP, I36COD, I36PRV, I36SEQ, I36NAM)"
        Dim ValoresS As String
        Dim DtFil36 As DataRow()
        Dim T36IDER, T36TIP, T36COD, T36PRV, T36SEQ As Integer
        Dim T36NAM As String
        Dim DrwI36 As DataRow
        Dim TmpFiltro As String

        ' For example, Tip 2, Cod 150 and Prv 7 give the filter "I36TIP = 2 and I36COD = 150 and
        ' I36PRV = 7".
        TmpFiltro = "I36TIP = " & pI36TIP & " and I36COD = " & pI36COD & " and I36PRV = " & pI36PRV
        DtFil36 = DtInv36.Select(TmpFiltro)
        For Each DrwI36 In DtFil36
            T36IDER = SaguFact.FacDTMem.NuevoNumeroIdeRegINV()
            T36TIP = DrwI36.Item("I36TIP")
            T36COD = DrwI36.Item("I36COD")
            T36PRV = DrwI36.Item("I36PRV")
            T36SEQ = DrwI36.Item("I36SEQ")
            T36NAM = DrwI36.Item("I36NAM")
            ' Values are joined with commas and sent straight to WritDatos rather than through
            ' WriteData, so Separadores is not applied; every value except I36NAM is an integer.
            ValoresS = "(" & pI43IDER & " , " & T36IDER & " , " & I43Cia & " , " & I43Age & " , " & I43Doc & " , " & I43Que & " , " & I43Aut & " , "
            ValoresS += T36TIP & " , " & T36COD & " , " & T36PRV & " , " & T36SEQ & " , '" & Replace(T36NAM, "'", "''") & "')"
            ' A failed serial write stops the loop and leaves HayError set for the caller.
            HayError = SaguFact.Conex.WritDatos(TablaS, CamposS, ValoresS)
            If HayError Then
                TxtError = " El Documento: Cia:" & I43Cia.ToString & ", Age:" & I43Age.ToString & ", Doc:" & I43Doc.ToString
                TxtError += vbCrLf & " NO PUDO SER GRABADO EN LA TABLA INV36MOV. AVISE DE INMEDIATO A SISTEMAS"
                Exit For
            End If
        Next

    End Sub

    Private Sub WriteData()

        ' StrValores is built with ";" between values so that decimal commas can be told apart.
        ' Every comma, such as the decimal comma a culture may use when formatting a Decimal,
        ' becomes a dot, and only then does each ";" become the real "," separator. A cost of 12,5
        ' is sent as 12.5. Quoted text values are skipped, so a name is
        ' stored as typed.
        StrValores = Separadores(StrValores)

        ' Each write overwrites HayError, which is why every caller checks it right after this
        ' call.
        HayError = SaguFact.Conex.WritDatos(StrTabla, StrCampos, StrValores)

    End Sub

    Private Sub ActualizaExistencia()


    End Sub

End Class
