''' <summary>
''' Shows, in a modal dialog, the movement history of one product from the INV32MOV and INV34MOV
''' tables, filtered by company and product key and optionally by agency, document, transaction,
''' client and date range. PrgIN3406a stores the product key, builds the table names and presets the
''' date pickers. It then runs ValidarDatos, which reads the filter boxes into the Sav fields and
''' calls Lee_Datos to build the SQL, bind the grid and sum the totals. DtInv34a also serves as a
''' loaded flag: every check-box and radio handler does nothing while it is Nothing. The currency
''' and cost-total boxes only switch the visible columns and totals, while the radio buttons, the
''' unit-cost box and Buscar run the query again.
''' </summary>
Public Class In3406a
    Dim PrgTitulo As String = " IN3406a - Consulta Historico de Ventas "

    ''' <summary>
    ''' Holds the last query result bound to DgInv34. It stays Nothing until the first Lee_Datos,
    ''' and the event handlers test it so that changes made during setup do not start a query.
    ''' </summary>
    Dim DtInv34a As DataTable = Nothing
    Dim Filaw As DataRow
    ''' <summary>
    ''' Filter values used by ArmaFiltro_32 and ArmaFiltro_34. A zero in SavPrv, SavAge, SavDoc,
    ''' SavTrn or SavClt means that column is not filtered.
    ''' </summary>
    Dim SavCia As Integer = 0
    Dim SavTip As Integer = 0
    Dim SavCod As Integer = 0
    Dim SavPrv As Integer = 0
    Dim SavAge As Integer = 0
    Dim SavDoc As Integer = 0
    Dim SavTrn As Integer = 0
    Dim SavClt As Integer = 0
    ''' <summary>
    ''' Date range as text. Calcula_Fechas uses the values passed in to preset the pickers, and
    ''' ValidaFeh rewrites both in yyyy-MM-dd form before each query.
    ''' </summary>
    Dim SavDes As String = ""
    Dim SavHas As String = ""
    Dim WrkFeh As String = ""
    Dim FechaHoy As Date = SaguFact.FacDTMem.ww00a.I00Hoy
    Dim wDate As Date

    Dim CanReg As Integer
    Dim HayError As Boolean = False
    Dim TxtError As String

    ''' <summary>
    ''' Sums for the footer boxes: the wM fields hold sale amounts and the wC fields cost amounts,
    ''' and the D-suffixed ones are shown when CBDolar is checked. Lee_Datos resets all of them to
    ''' zero before each load, so an empty result shows zeros.
    ''' </summary>
    Dim wCanti As Integer
    Dim wMBruB As Decimal
    Dim wMIvaB As Decimal
    Dim wMNetB As Decimal
    Dim wMBruD As Decimal
    Dim wMIvaD As Decimal
    Dim wMNetD As Decimal
    Dim wCBruB As Decimal
    Dim wCIvaB As Decimal
    Dim wCNetB As Decimal
    Dim wCBruD As Decimal
    Dim wCIvaD As Decimal
    Dim wCNetD As Decimal

    Dim Str32a As String
    Dim Str32f As String
    Dim Str34a As String
    Dim Str34f As String
    Dim StrLibre As String
    Dim StrTabla As String
    Dim StrCampos As String
    Dim StrFiltro As String
    Dim StrOrden As String

    ''' <summary>
    ''' Each table name ends with a space so it can be joined straight to the next SQL word (Left
    ''' join, On, Where). Pon_Libreria may add a library prefix.
    ''' </summary>
    Dim tClt01a As String = "CLT01 "
    Dim tInv05t As String = "INV05TRN "
    Dim tInv20p As String = "INV20PRD "
    Dim tInv31h As String = "INV31HED "
    Dim tInv32m As String = "INV32MOV "
    Dim tInv34m As String = "INV34MOV "

    ''' <summary>
    ''' The user level controls the cost boxes: level 2 or lower gets unit cost checked, and level 3
    ''' or higher loses both cost boxes. The product key is shown as tip-code-prv with the code
    ''' padded to seven digits, so 1, 345, 2 gives 1-0000345-2. The first query runs before
    ''' ShowDialog, so the grid is already filled when the dialog opens, and this call returns only
    ''' after the dialog closes.
    ''' </summary>
    Public Sub PrgIN3406a(pTip As Integer, pCod As Integer, pPrv As Integer, pFab As String, pAge As Integer, Optional pDes As String = "", Optional pHas As String = "")
        Me.Text = Me.Name + ", Operador:" + SaguFact.SegSagu.Wp03a.P03aNombre.Trim + ", Nivel:" & SaguFact.SegSagu.Wp03a.P03aNIV
        ' If this changes the box, its CheckStateChanged handler returns at once because DtInv34a
        ' is still Nothing.
        If SaguFact.SegSagu.Wp03a.P03aNIV <= 2 Then
            Me.CBCosto_Uni.Checked = True
        End If
        If SaguFact.SegSagu.Wp03a.P03aNIV >= 3 Then
            Me.CBCosto_Uni.Visible = False
        End If
        If SaguFact.SegSagu.Wp03a.P03aNIV >= 3 Then
            Me.CBCosto_Tot.Visible = False
        End If
        Me.LblTit.Text += vbCrLf + SaguFact.FacDTMem.ww01a.I01Nom.Trim
        Pon_Libreria()
        SavCia = SaguFact.FacDTMem.ww01a.I01Cia
        SavTip = pTip
        SavCod = pCod
        SavPrv = pPrv
        Me.LblCodFab.Text = pFab
        Me.TxtAge.Text = pAge
        SavDes = pDes
        SavHas = pHas
        Me.TxtCodPrd.Text = SavTip.ToString + "-" + SavCod.ToString.PadLeft(7, "0"c) + "-" + SavPrv.ToString
        Calcula_Fechas()
        ValidarDatos()
        Me.ShowDialog()
    End Sub

    ''' <summary>
    ''' When parCualMotor is 3, each table name gets the P01LInvD library and a dot in front. The
    ''' prefix is added to the field's current value, and in this class the method is called only
    ''' from PrgIN3406a.
    ''' </summary>
    Private Sub Pon_Libreria()
        If SaguFact.Conex.parCualMotor = 3 Then
            tClt01a = SaguFact.SegSagu.Wp01a.P01LInvD.Trim + "." + tClt01a
            tInv05t = SaguFact.SegSagu.Wp01a.P01LInvD.Trim + "." + tInv05t
            tInv20p = SaguFact.SegSagu.Wp01a.P01LInvD.Trim + "." + tInv20p
            tInv31h = SaguFact.SegSagu.Wp01a.P01LInvD.Trim + "." + tInv31h
            tInv32m = SaguFact.SegSagu.Wp01a.P01LInvD.Trim + "." + tInv32m
            tInv34m = SaguFact.SegSagu.Wp01a.P01LInvD.Trim + "." + tInv34m
        End If
    End Sub

    ''' <summary>
    ''' Sets the pickers' upper limit and initial range. A passed end date must be exactly 10
    ''' characters, or both passed dates are dropped. If the end date compares as text above today,
    ''' it becomes the limit, and the start date is defaulted or clamped to it. Without passed
    ''' dates, the range runs from the first of the current month to today.
    ''' </summary>
    Private Sub Calcula_Fechas()
        WrkFeh = SaguFact.FacDTMem.ww00a.I00Hoy
        If SavHas.Length <> 10 Then
            SavHas = ""
            SavDes = ""
        Else
            If SavHas > WrkFeh Then
                WrkFeh = SavHas
                If SavDes.Length <> 10 Then
                    SavDes = SavHas
                End If
                If SavDes > SavHas Then
                    SavDes = SavHas
                End If
            End If
        End If

        ' WrkFeh is converted back to a Date here. MaxDate is set first so that the Value
        ' assignments below are checked against the new limit.
        wDate = WrkFeh
        Me.DateDesde.MaxDate = wDate
        Me.DateHasta.MaxDate = wDate
        If SavHas.Length = 10 Then
            Me.DateHasta.Value = SavHas
            Me.DateDesde.Value = SavDes
        Else
            Me.DateHasta.Value = wDate
            ' Subtracting the day number lands on the last day of the previous month, and adding
            ' one gives day 1 of this month. On the 17th, minus 17 days and then plus 1 gives the
            ' 1st.
            wDate = wDate.AddDays(wDate.Day * -1)
            wDate = wDate.AddDays(1)
            Me.DateDesde.Value = wDate
        End If
    End Sub

    ''' <summary>
    ''' Runs the read steps in order, each only while HayError is still False. Lee_Datos comes last
    ''' so the query uses the values just taken from the text boxes and pickers. The wait cursor and
    ''' Refresh show the busy state while the query runs.
    ''' </summary>
    Private Sub ValidarDatos()
        Me.Cursor = Cursors.WaitCursor
        Me.Refresh()
        HayError = False

        If Not HayError Then
            ValidaAge()
        End If

        If Not HayError Then
            ValidaDoc()
        End If

        If Not HayError Then
            ValidaTrn()
        End If

        If Not HayError Then
            ValidaClt()
        End If

        If Not HayError Then
            ValidaFeh()
        End If

        If Not HayError Then
            Lee_Datos()
        End If

        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Reads the agency box into SavAge. An empty box gives 0, and a 0 is shown back as an empty
    ''' box, so blank and 0 both mean no agency filter. ValidaDoc, ValidaTrn and ValidaClt follow
    ''' the same pattern for their own boxes.
    ''' </summary>
    Private Sub ValidaAge()
        SavAge = 0
        If Me.TxtAge.Text.Length > 0 Then
            SavAge = Me.TxtAge.Text
        End If
        If SavAge = 0 Then
            Me.TxtAge.Text = ""
        End If
    End Sub

    Private Sub ValidaDoc()
        SavDoc = 0
        If Me.TxtDoc.Text.Length > 0 Then
            SavDoc = Me.TxtDoc.Text
        End If
        If SavDoc = 0 Then
            Me.TxtDoc.Text = ""
        End If
    End Sub

    Private Sub ValidaTrn()
        SavTrn = 0
        If Me.TxtTrn.Text.Length > 0 Then
            SavTrn = Me.TxtTrn.Text
        End If
        If SavTrn = 0 Then
            Me.TxtTrn.Text = ""
        End If
    End Sub

    Private Sub ValidaClt()
        SavClt = 0
        If Me.TxtClt.Text.Length > 0 Then
            SavClt = Me.TxtClt.Text
        End If
        If SavClt = 0 Then
            Me.TxtClt.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Formats both pickers as yyyy-MM-dd, a fixed-width form whose text order matches date order,
    ''' so the &gt; test here and the SQL range tests work on text. A start date after the end date
    ''' is moved to the end date, which gives a one-day range.
    ''' </summary>
    Private Sub ValidaFeh()
        SavDes = String.Format("{0:yyyy-MM-dd}", Me.DateDesde.Value)
        SavHas = String.Format("{0:yyyy-MM-dd}", Me.DateHasta.Value)
        If SavDes > SavHas Then
            SavDes = SavHas
        End If
    End Sub

    Private Sub Lee_Datos()
        Str32a = ""
        ' INV32MOV columns are renamed to the I34 names so a UNION lines up column by column and
        ' the grid finds the same names for either source. Its sale amounts are the literal 0.0,
        ' so only cost figures come from this table.
        Str32a += "Select I32Ider as I34IdeR, I32IdeR1 as I34IdeR1, I32Cia as I34Cia, I32Tip as I34Tip, I32Cod as I34Cod"
        Str32a += ", I32Prv as I34Prv, I32Age as I34Age, I32Doc as I34Doc, I32Feh as I34Feh, I32Trn as I34Trn, I32Can as I34Can"
        Str32a += ", I32Clt as I34Clt, 0.0 as I34Bru, 0.0 as I34Imv, 0.0 as I34Net"
        Str32a += ", 0.0 as I34BruD, 0.0 as I34ImvD, 0.0 as I34NetD"
        Str32a += ", I32Cos as I34Cos, I32Cot as I34Cot, I32Imt as I34Imt, (I32Cot+I32Imt) as I34CosNetB"
        Str32a += ", I32Cus as I34CosD, I32CotD as I34CotD, I32ImtD as I34ImtD, (I32CotD+I32ImtD) as I34CosNetD"
        Str32a += ", I20Nam, C01Nam, Trim(I05Nom) as I05Nom "
        ' Left joins keep movements whose product, transaction or client has no matching row; the
        ' names for those rows come back null.
        Str32a += "From " + tInv32m + "Left join " + tInv20p + "On I20Cia=I32Cia and I20Tip=I32Tip and I20Cod=I32Cod "
        Str32a += "Left join " + tInv05t + "On I05Trn=I32Trn "
        Str32a += "Left join " + tClt01a + "On C01COD=I32Clt "

        ArmaFiltro_32()

        Str34a = ""
        Str34a += "Select I34IdeR, I34IdeR1, I34Cia, I34Tip, I34Cod, I34Prv, I34Age, I34Doc, I34Feh, I34Trn, I34Can, I34Clt"
        ' Gross here adds the Dc1 and Dc2 columns to Bru, in both the plain columns and the D
        ' columns.
        Str34a += ", (I34Bru+I34Dc1+I34Dc2) as I34Bru, I34Imv, I34Net"
        Str34a += ", (I34BruD+I34Dc1D+I34Dc2D) as I34BruD, I34ImvD, I34NetD"
        Str34a += ", I34Cos, I34Cot, I34Imt, (I34Cot+I34Imt) as I34CosNetB"
        Str34a += ", I34CosD, I34CotD, I34ImtD, (I34CotD+I34ImtD) as I34CosNetD"
        Str34a += ", I20Nam, C01Nam, Trim(I05Nom) as I05Nom "
        Str34a += "From " + tInv34m + "Left join " + tInv20p + "On I20Cia=I34Cia and I20Tip=I34Tip and I20Cod=I34Cod "
        Str34a += "Left join " + tInv05t + "On I05Trn=I34Trn "
        Str34a += "Left join " + tClt01a + "On C01COD=I34CLT "

        ArmaFiltro_34()

        ' The ordering applies to the whole statement. With the union, rows from both tables are
        ' interleaved by product, agency and date, newest first.
        StrOrden = " Order By I34Cia, I34Tip, I34Cod, I34Prv, I34Age, I34Feh desc, I34Trn "
        ' RadioB1 reads both tables, RadioB2 reads only INV32MOV, and any other choice reads only
        ' INV34MOV. UNION, not UNION ALL, drops rows that are identical in every column.
        If Me.RadioB1.Checked Then
            StrLibre = Str32a + Str32f + " UNION " + Str34a + Str34f + StrOrden
        Else
            If Me.RadioB2.Checked Then
                StrLibre = Str32a + Str32f + StrOrden
            Else
                StrLibre = Str34a + Str34f + StrOrden
            End If
        End If

        DtInv34a = SaguFact.Conex.LeerLibre(StrLibre)
        ' With AutoGenerateColumns off, the grid keeps its own named columns, which Ver_Columnas
        ' looks up by name, instead of building one column per field.
        Me.DgInv34.AutoGenerateColumns = False
        Me.DgInv34.DataSource = DtInv34a
        wMBruB = 0
        wMIvaB = 0
        wMNetB = 0
        wMBruD = 0
        wMIvaD = 0
        wMNetD = 0
        wCBruB = 0
        wCIvaB = 0
        wCNetB = 0
        wCBruD = 0
        wCIvaD = 0
        wCNetD = 0

        If DtInv34a.Rows.Count > 0 Then
            Me.LblCanReg.Text = "Registros: " + DtInv34a.Rows.Count.ToString
            ' The product name is taken from the first row. Every row shares it, because the
            ' filter fixes company, tip and code, and the I20 join uses only those three.
            Me.LblPrdNam.Text = DtInv34a.Rows(0)("I20Nam")

            ' Compute with an empty filter sums over every row, and the result is assigned
            ' straight to the Integer and Decimal fields.
            wCanti = DtInv34a.Compute("Sum(I34Can)", "")
            Me.TxtCan.Text = Format(wCanti, "N0")
            wMBruB = DtInv34a.Compute("Sum(I34Bru)", "")
            wMIvaB = DtInv34a.Compute("Sum(I34Imv)", "")
            wMNetB = DtInv34a.Compute("Sum(I34Net)", "")
            wMBruD = DtInv34a.Compute("Sum(I34BruD)", "")
            wMIvaD = DtInv34a.Compute("Sum(I34ImvD)", "")
            wMNetD = DtInv34a.Compute("Sum(I34NetD)", "")

            wCBruB = DtInv34a.Compute("Sum(I34Cot)", "")
            wCIvaB = DtInv34a.Compute("Sum(I34Imt)", "")
            wCNetB = DtInv34a.Compute("Sum(I34CosNetB)", "")
            wCBruD = DtInv34a.Compute("Sum(I34CotD)", "")
            wCIvaD = DtInv34a.Compute("Sum(I34ImtD)", "")
            wCNetD = DtInv34a.Compute("Sum(I34CosNetD)", "")
            ' Ver_Columnas ends by calling Mostrar_Total. The empty branch calls Mostrar_Total
            ' alone and leaves the column visibility as it was.
            Ver_Columnas()
        Else
            Me.LblCanReg.Text = "Registros: 0"
            Me.TxtCan.Text = Format(0, "N0")
            Mostrar_Total()
        End If
    End Sub

    ''' <summary>
    ''' Fills the three total boxes from the sums selected by the same boxes that pick the visible
    ''' columns: CBCosto_Tot chooses cost sums over sale sums, and CBDolar chooses the D sums. Sale
    ''' sums in D get four decimals; all the others get two.
    ''' </summary>
    Private Sub Mostrar_Total()
        If Me.CBCosto_Tot.Checked = False Then
            If Me.CBDolar.Checked = False Then
                Me.TxtBru.Text = Format(wMBruB, "N2")
                Me.TxtIva.Text = Format(wMIvaB, "N2")
                Me.TxtNet.Text = Format(wMNetB, "N2")
            Else
                Me.TxtBru.Text = Format(wMBruD, "N4")
                Me.TxtIva.Text = Format(wMIvaD, "N4")
                Me.TxtNet.Text = Format(wMNetD, "N4")
            End If
        Else
            If Me.CBDolar.Checked = False Then
                Me.TxtBru.Text = Format(wCBruB, "N2")
                Me.TxtIva.Text = Format(wCIvaB, "N2")
                Me.TxtNet.Text = Format(wCNetB, "N2")
            Else
                Me.TxtBru.Text = Format(wCBruD, "N2")
                Me.TxtIva.Text = Format(wCIvaD, "N2")
                Me.TxtNet.Text = Format(wCNetD, "N2")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds the WHERE clause for INV32MOV. Company, tip and code are always required, each other
    ''' filter is added only when its value is above zero, and the date range is added, inclusive at
    ''' both ends, unless CBFechas is checked. For example, SavPrv 0 and SavAge 3 add only " and
    ''' I32Age=3". ArmaFiltro_34 builds the same clause for INV34MOV.
    ''' </summary>
    Private Sub ArmaFiltro_32()
        ' The company is read again from the session on each build rather than reusing the value
        ' set at entry.
        SavCia = SaguFact.FacDTMem.ww01a.I01Cia
        Str32f = "Where I32Cia=" & SavCia & " and I32Tip=" & SavTip & " and I32Cod=" & SavCod
        If SavPrv > 0 Then Str32f += " and I32Prv=" & SavPrv
        If SavAge > 0 Then Str32f += " and I32Age=" & SavAge
        If SavDoc > 0 Then Str32f += " and I32doc=" & SavDoc
        If SavTrn > 0 Then Str32f += " and I32Trn=" & SavTrn
        If SavClt > 0 Then Str32f += " and I32Clt=" & SavClt
        If Me.CBFechas.Checked = False Then Str32f += " and I32Feh >= '" + SavDes + "' and I32Feh <= '" + SavHas + "' "
    End Sub

    Private Sub ArmaFiltro_34()
        SavCia = SaguFact.FacDTMem.ww01a.I01Cia
        Str34f = "Where I34Cia=" & SavCia & " and I34Tip=" & SavTip & " and I34Cod=" & SavCod
        If SavPrv > 0 Then Str34f += " and I34Prv=" & SavPrv
        If SavAge > 0 Then Str34f += " and I34Age=" & SavAge
        If SavDoc > 0 Then Str34f += " and I34doc=" & SavDoc
        If SavTrn > 0 Then Str34f += " and I34Trn=" & SavTrn
        If SavClt > 0 Then Str34f += " and I34Clt=" & SavClt
        If Me.CBFechas.Checked = False Then Str34f += " and I34Feh >= '" + SavDes + "' and I34Feh <= '" + SavHas + "' "
    End Sub

    ''' <summary>
    ''' Opens the source document of a grid row: transaction codes under 200 go to In3105a with the
    ''' record id, and all others go to IN3305a.
    ''' </summary>
    Private Sub Ver_Documento(pIde As Integer, pTrn As Integer)
        Cursor = Cursors.WaitCursor
        If pTrn < 200 Then
            Dim wIn3105a As New In3105a
            wIn3105a.In3105a_Doc(pIde, 0, 0, 0)
        Else
            Dim wIN3305a As New IN3305a
            wIN3305a.PrgIN3305_Ide(pIde)
        End If
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Shared by the four filter boxes. Setting Handled drops any key that is not a digit or
    ''' backspace, so typed text holds only digits when the Valida steps convert it.
    ''' </summary>
    Private Sub SoloNro_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtClt.KeyPress, TxtTrn.KeyPress, TxtAge.KeyPress, TxtDoc.KeyPress
        Dim key As Char = e.KeyChar
        ' Backspace is kept, so the user can still delete.
        If (key >= "0"c AndAlso key <= "9"c) Or key = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Checking the box drops the date filter and runs the query at once. Unchecking only shows the
    ''' date panel, and the range takes effect at the next Buscar.
    ''' </summary>
    Private Sub CBFechas_CheckStateChanged(sender As Object, e As EventArgs) Handles CBFechas.CheckStateChanged
        If DtInv34a Is Nothing Then Exit Sub
        If Me.CBFechas.Checked Then
            Me.PanelFechas.Visible = False
            ValidarDatos()
        Else
            Me.PanelFechas.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Currency changes need no query, because every amount column is already in DtInv34a; only the
    ''' visibility and the totals change.
    ''' </summary>
    Private Sub CBDolar_CheckStateChanged(sender As Object, e As EventArgs) Handles CBDolar.CheckStateChanged
        If DtInv34a Is Nothing Then Exit Sub
        Ver_Columnas()
    End Sub

    ''' <summary>
    ''' Unit-cost changes run the query again, and a non-empty result ends in Ver_Columnas, which
    ''' swaps the client name for the cost columns.
    ''' </summary>
    Private Sub CBCosto_Uni_CheckStateChanged(sender As Object, e As EventArgs) Handles CBCosto_Uni.CheckStateChanged
        If DtInv34a Is Nothing Then Exit Sub
        ValidarDatos()
    End Sub

    ''' <summary>
    ''' Works like CBDolar: it switches the columns and totals without running the query again.
    ''' </summary>
    Private Sub CBCosto_Tot_CheckStateChanged(sender As Object, e As EventArgs) Handles CBCosto_Tot.CheckStateChanged
        If DtInv34a Is Nothing Then Exit Sub
        Ver_Columnas()
    End Sub

    ''' <summary>
    ''' Hides every amount column first, so only the chosen group remains visible afterwards. The
    ''' unit-cost box swaps the client-name column for both unit-cost columns. CBCosto_Tot and
    ''' CBDolar then pick one of four groups of three: sale or cost, plain or D.
    ''' </summary>
    Private Sub Ver_Columnas()
        Me.DgInv34.Columns("I34Bru").Visible = False
        Me.DgInv34.Columns("I34Imv").Visible = False
        Me.DgInv34.Columns("I34Net").Visible = False
        Me.DgInv34.Columns("I34Cos").Visible = False
        Me.DgInv34.Columns("I34Cot").Visible = False
        Me.DgInv34.Columns("I34Imt").Visible = False
        Me.DgInv34.Columns("I34CosNetB").Visible = False
        Me.DgInv34.Columns("I34BruD").Visible = False
        Me.DgInv34.Columns("I34ImvD").Visible = False
        Me.DgInv34.Columns("I34NetD").Visible = False
        Me.DgInv34.Columns("I34CosD").Visible = False
        Me.DgInv34.Columns("I34CotD").Visible = False
        Me.DgInv34.Columns("I34ImtD").Visible = False
        Me.DgInv34.Columns("I34CosNetD").Visible = False

        If Me.CBCosto_Uni.Checked = False Then
            Me.DgInv34.Columns("C01Nam").Visible = True
            Me.DgInv34.Columns("I34Cos").Visible = False
            Me.DgInv34.Columns("I34CosD").Visible = False
        Else
            Me.DgInv34.Columns("C01Nam").Visible = False
            Me.DgInv34.Columns("I34Cos").Visible = True
            Me.DgInv34.Columns("I34CosD").Visible = True
        End If

        If Me.CBCosto_Tot.Checked = False Then
            If Me.CBDolar.Checked = False Then
                Me.DgInv34.Columns("I34Bru").Visible = True
                Me.DgInv34.Columns("I34Imv").Visible = True
                Me.DgInv34.Columns("I34Net").Visible = True
            Else
                Me.DgInv34.Columns("I34BruD").Visible = True
                Me.DgInv34.Columns("I34ImvD").Visible = True
                Me.DgInv34.Columns("I34NetD").Visible = True
            End If
        Else
            If Me.CBDolar.Checked = False Then
                Me.DgInv34.Columns("I34Cot").Visible = True
                Me.DgInv34.Columns("I34Imt").Visible = True
                Me.DgInv34.Columns("I34CosNetB").Visible = True
            Else
                Me.DgInv34.Columns("I34CotD").Visible = True
                Me.DgInv34.Columns("I34ImtD").Visible = True
                Me.DgInv34.Columns("I34CosNetD").Visible = True
            End If
        End If

        Mostrar_Total()
    End Sub

    ''' <summary>
    ''' A radio switch raises CheckedChanged on both the cleared button and the newly checked one,
    ''' so the query can run twice per click.
    ''' </summary>
    Private Sub Radio_CheckedChanged(sender As Object, e As EventArgs) Handles RadioB1.CheckedChanged, RadioB2.CheckedChanged, RadioB3.CheckedChanged
        If DtInv34a Is Nothing Then Exit Sub
        ValidarDatos()
    End Sub

    ''' <summary>
    ''' Ignores header clicks, which have a negative column or row. The document button opens the
    ''' row's source document, and a click on a document or client cell copies its value into the
    ''' matching filter box without running the query.
    ''' </summary>
    Private Sub DgInv34_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgInv34.CellClick
        Dim wVal As Decimal = 0
        Dim wCol As Integer
        Dim wNomCol As String
        wCol = e.ColumnIndex
        If wCol < 0 Then Exit Sub
        wNomCol = Me.DgInv34.Columns(wCol).Name.Trim.ToUpper
        If Me.DgInv34.RowCount <= 0 Then Exit Sub
        If Me.DgInv34.CurrentRow.Index < 0 OrElse e.RowIndex < 0 Then Exit Sub
        If wNomCol = "BTNDOC" Then
            Ver_Documento(Me.DgInv34.CurrentRow.Cells("I34IdeR").Value, Me.DgInv34.CurrentRow.Cells("I34Trn").Value)
            Exit Sub
        End If
        If wNomCol = "I34DOC" Then
            Me.TxtDoc.Text = Me.DgInv34.CurrentRow.Cells("I34DOC").Value
            Exit Sub
        End If
        If wNomCol = "I34CLT" Then
            Me.TxtClt.Text = Me.DgInv34.CurrentRow.Cells("I34CLT").Value
        End If
    End Sub

    ''' <summary>
    ''' Reads all the filters again and runs the query.
    ''' </summary>
    Private Sub BtnBuscar_Click(sender As Object, e As EventArgs) Handles BtnBuscar.Click
        ValidarDatos()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
