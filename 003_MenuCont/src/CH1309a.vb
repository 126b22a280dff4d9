' Shows the ledger movements of one cost center for a fiscal year and a range of periods. It also
' shows the balance carried in from earlier periods, the debit and credit totals and the resulting
' balance, and can print the same view. ContCH1309a fills the filter boxes and opens the form
' modally. On a search, ValidaTodo runs its checks in order, each only while no earlier one
' failed; the checks leave the cleaned filter in the w13 fields, which UbicaCpb13 and
' UbicaSaldoAnterior then read, and FormatearData reshapes each row for the grid. Double-click
' pickers fill the cost center boxes and clear old results, grid buttons open a row's voucher or
' detail, and printing copies the header boxes and grid rows into a report data set.
Imports SaguComun.ConDTMem
Imports SaguComun.Conex
Imports SaguComun.SegSagu
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports HsUtil

Public Class CH1309a
    Dim ww11s As clCon11s = Nothing
    Dim ww12a As clCon12 = Nothing
    Dim ww13a As clCon13 = Nothing
    Dim ww13b As clCon13 = Nothing
    Dim Programa As String = "CH1309a"
    Dim DTCon13 As DataTable
    Dim DTWrk As DataTable
    Dim Fila As DataRow
    Dim FilaW As DataRow
    Dim Colu As DataColumn
    Private strTabla As String
    Private strCampos As String
    Private strFiltro As String
    Private strOrden As String
    Private strRetorno As String = "Ok"
    Private AreaRetorno As String         'Nombre del Global
    Private MatrizRetorno() As String    'Campos para el Global asignado
    Dim FechaHoy As Date = Date.Now
    Dim FechaIso As String = Format(FechaHoy, "yyyy-MM-dd")
    Dim PrgTitulo As String = " CH1309a - Corte de Cuenta por C./Costo "
    Dim TxtError As String
    Dim HayError As Boolean
    Dim IN49 As Boolean
    Dim C01Cia As Integer = 0
    Dim C01Nom As String
    Dim C01CTA As Integer = 0
    Dim w13EJR As Integer
    Dim w13PDO As Integer
    Dim w13TIP As Integer
    Dim w13NRO As Integer
    Dim w13CPB As Integer
    Dim w13REF As Integer
    Dim w13Cdc As String
    Dim w13CdcNom As String
    Dim w13Nv1 As Integer
    Dim w13Nv2 As Integer
    Dim w13Nv3 As Integer
    Dim w13Nv4 As Integer
    Dim w13NivNom As String
    Dim w13DoH As String
    Dim w13PDOD As Integer
    Dim w13PDOH As Integer
    Dim w13FEH As Date
    ''' <summary>
    ''' SaldoAnt is the balance before the first period and SaldoAct the balance after the last,
    ''' both as debit minus credit.
    ''' </summary>
    Dim SaldoAnt As Decimal
    Dim SaldoAct As Decimal

    ''' <summary>
    ''' ContCH1309a prefixes each table name with the database qualifier from SegSagu.Wp01a.P01LConD
    ''' when parCualMotor is 3, so the form must be opened through ContCH1309a before any search.
    ''' </summary>
    Dim tCon03c As String = "Con03 "
    Dim tCon06h As String = "Con06h "
    Dim tCon06i As String = "Con06i "
    Dim tCon07c As String = "Con07Cpt "
    Dim tCon13d As String = "Con13det "

    ''' <summary>
    ''' Loads the company from ConDTMem.wCon01c and writes the caller's cost center, levels, year
    ''' and periods into the boxes as given, unchecked until a search. It then blocks in ShowDialog
    ''' until the form closes. C01Cia filters the movements and C01CTA is the company whose chart of
    ''' accounts names them.
    ''' </summary>
    Public Sub ContCH1309a(ByVal pCdcNro As String,
                           ByVal pCdcNv1 As Integer,
                           ByVal pCdcNv2 As Integer,
                           ByVal pCdcNv3 As Integer,
                           ByVal pCdcNv4 As Integer,
                           ByVal pEjr As Integer,
                           ByVal pPdoD As Integer,
                           ByVal pPdoH As Integer)
        Text = Text + "  Operador: " + SegSagu.Wp03a.P03aNombre.Trim + ", Nivel: " + CStr(SegSagu.Wp03a.P03aNIV)
        If parCualMotor = 3 Then
            tCon03c = SegSagu.Wp01a.P01LConD.Trim + "." + tCon03c
            tCon06h = SegSagu.Wp01a.P01LConD.Trim + "." + tCon06h
            tCon06i = SegSagu.Wp01a.P01LConD.Trim + "." + tCon06i
            tCon07c = SegSagu.Wp01a.P01LConD.Trim + "." + tCon07c
            tCon13d = SegSagu.Wp01a.P01LConD.Trim + "." + tCon13d

        End If
        LblCia.Text = ConDTMem.wCon01c.C01Nom.Trim
        C01Cia = ConDTMem.wCon01c.C01Cia
        C01Nom = ConDTMem.wCon01c.C01Nom.Trim
        C01CTA = ConDTMem.wCon01c.C01Cta
        TxtC13Cdc.Text = pCdcNro
        TxtC13Nv1.Text = pCdcNv1
        TxtC13NV2.Text = pCdcNv2
        TxtC13NV3.Text = pCdcNv3
        TxtC13NV4.Text = pCdcNv4
        TxtEjr.Text = pEjr
        TxtPdoD.Text = pPdoD
        TxtPdoH.Text = pPdoH

        ShowDialog()
    End Sub

    ''' <summary>
    ''' Runs the checks in order and stops at the first one that sets HayError. Each check reads its
    ''' boxes and writes back the normalised values. Only the failing step's message is shown, in an
    ''' error box.
    ''' </summary>
    Private Sub ValidaTodo()
        HayError = False
        Cursor = Cursors.WaitCursor
        If Not HayError Then ValEjr()
        If Not HayError Then ValPdo()
        If Not HayError Then ValCdc()
        If Not HayError Then ValNiv()
        If Not HayError Then UbicaCpb13()
        Cursor = Cursors.Default
        If HayError Then
            If TxtError <> "" Then
                MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)

            End If
        End If
    End Sub

    Private Sub UbicaCpb13()
        ' Joins movements with their accounts and concept names. C13EyP, C13CpbX and C13NroX come
        ' back as blank placeholders, and C13Mon is read twice, as C13MonD and C13MonH, so
        ' FormatearData has columns to fill and split.
        strTabla = tCon13d.Trim + ", " + tCon03c.Trim + ", " + tCon07c

        strCampos = "C13IdeCpb, C13IdeMov, C13CdcL, C03CtaE, ' ' as C13EyP, C13Mon as C13MonD, C13Mon as C13MonH, "
        strCampos += "' ' as C13CpbX, ' ' as C13NroX, C13Ref, C13FehR, C07Nom, C13Cod, C13Sys, C13DoH, "
        strCampos += "C03Nom, C13Ejr, C13Pdo, C13Tip, C13Cpb, C13Nro"
        strFiltro = "C13CIA=" + CStr(C01Cia) + " AND C13EJR=" + CStr(w13EJR)
        strFiltro += " AND C13PDO>=" + CStr(w13PDOD)
        strFiltro += " AND C13PDO<=" + CStr(w13PDOH)
        ' Single quotes in the group are doubled so the value stays inside its SQL literal. Level
        ' 1 always filters, but levels 2 to 4 filter only when above zero, so a zero level takes
        ' in all its sub-levels.
        strFiltro += " and C13Cdc='" + w13Cdc.Replace("'", "''") + "' AND C13NV1=" + CStr(w13Nv1)
        If w13Nv2 > 0 Then
            strFiltro += " AND C13NV2=" + CStr(w13Nv2)
        End If
        If w13Nv3 > 0 Then
            strFiltro += " AND C13NV3=" + CStr(w13Nv3)

        End If
        If w13Nv4 > 0 Then
            strFiltro += " AND C13NV4=" + CStr(w13Nv4)

        End If
        ' C03Cia is matched to C01CTA, not C01Cia. Movements with no matching account or concept
        ' row are dropped by the join.
        strFiltro += " and C03Cia=" + CStr(C01CTA) + " and C03CtaL=C13CtaL and C07Cod=C13Cod"

        strOrden = "Order by C13CDCL, C13CtaL, C13EJR, C13PDO, C13DoH"
        DTCon13 = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        LblCanReg.Text = "Registros seleccionados " + CStr(DTCon13.Rows.Count) + " "
        ' The opening balance is fetched before the empty check, so the previous-balance box is
        ' right even when the period has no movements.
        UbicaSaldoAnterior()
        ' On an empty result the grid is still bound to the empty table, which clears earlier
        ' rows, the totals drop to "0" and the current balance is the previous one.
        If DTCon13.Rows.Count < 1 Then
            TxtError = "Esta Cuenta NO tiene registros en este Lapso "
            HayError = True
            DgCon13.AutoGenerateColumns = False
            DgCon13.DataSource = DTCon13
            TxtTotDebe.Text = "0"
            TxtTotHaber.Text = "0"
            TxtSalActual.Text = Format(SaldoAnt, "#,##0.00")

        Else
            FormatearData()

        End If
    End Sub
    Private Sub UbicaSaldoAnterior()
        ' Ubicar_Saldo gets period 0 and the period just before the first one asked; for example,
        ' PdoD 4 gives 3. SaldoAnt is debit minus credit as left in xDebe and xHaber, so a
        ' positive value is a debit balance.
        Dim vPdoAnterior As Integer = w13PDOD - 1

        Dim xDebe As Decimal = 0
        Dim xHaber As Decimal = 0
        SaldoAnt = 0
        ' A fresh clCon11s is keyed by company, year and the full cost center with its four
        ' levels.
        ww11s = New clCon11s
        ww11s.C11Cia = C01Cia
        ww11s.C11Ejr = w13EJR
        ww11s.C11CdC = w13Cdc
        ww11s.C11Nv1 = w13Nv1
        ww11s.C11Nv2 = w13Nv2
        ww11s.C11Nv3 = w13Nv3
        ww11s.C11Nv4 = w13Nv4
        ww11s.Ubicar_Saldo(w13EJR, 0, vPdoAnterior, xDebe, xHaber)
        SaldoAnt = xDebe - xHaber
        TxtSalAnter.Text = Format(SaldoAnt, "#,##0.00")

    End Sub
    ''' <summary>
    ''' Rewrites each row in place for display and sums the amounts. Each row is accepted so the
    ''' edits don't show as pending changes, and the grid is bound only after every row is done.
    ''' </summary>
    Sub FormatearData()
        Dim c13Cdc As String
        Dim Cdc As String
        Dim Eyp As String
        Dim Tip As String
        Dim Cpb As String
        Dim Nro As String
        Dim Monto As Decimal
        Dim TotDebe As Decimal = 0
        Dim TotHaber As Decimal = 0
        For i = 0 To DTCon13.Rows.Count - 1
            Fila = DTCon13.Rows(i)
            c13Cdc = Fila("C13CDCL")
            ' A code starting with a blank shows as a single blank. Otherwise it is cut into
            ' two-character pairs: the first two always show, and each further pair is added only
            ' while the one before it was added and it is not 00. For example, 0102030000 becomes
            ' 01-02-03 and 0102000500 becomes 01-02. Each Substring needs the code to be long
            ' enough for the pair it reads.
            If c13Cdc.Substring(0, 1) = " " Then
                Cdc = " "
            Else
                Cdc = c13Cdc.Substring(0, 2) + "-" + c13Cdc.Substring(2, 2)
                If c13Cdc.Substring(4, 2) <> "00" Then
                    Cdc = Cdc + "-" + c13Cdc.Substring(4, 2)
                    If c13Cdc.Substring(6, 2) <> "00" Then
                        Cdc = Cdc + "-" + c13Cdc.Substring(6, 2)
                        If c13Cdc.Substring(8, 2) <> "00" Then
                            Cdc = Cdc + "-" + c13Cdc.Substring(8, 2)
                        End If
                    End If
                End If
            End If
            Fila("C13CDCL") = Cdc
            ' Year and period, with the period padded to two digits: period 5 gives the year, a
            ' hyphen and 05.
            Eyp = Fila("C13Pdo").ToString
            If Eyp.Length < 2 Then Eyp = "0" + Eyp
            Eyp = Fila("C13Ejr").ToString + "-" + Eyp
            Fila("C13EyP") = Eyp
            ' The voucher type is padded to two digits, and the voucher and number to seven. For
            ' example, type 3 and voucher 45 give 03-0000045. Longer values are only padded, never
            ' cut.
            Tip = Fila("C13Tip").ToString
            If Tip.Length < 2 Then Tip = "0" + Tip
            Cpb = Fila("C13Cpb").ToString
            While Cpb.Length < 7
                Cpb = "0" + Cpb
            End While
            Cpb = Tip + "-" + Cpb
            Fila("C13CpbX") = Cpb
            Nro = Fila("C13Nro").ToString
            While Nro.Length < 7
                Nro = "0" + Nro
            End While
            Nro = Tip + "-" + Nro
            Fila("C13NroX") = Nro
            ' Both amount columns start with the same C13Mon. A D row keeps it as debit and zeroes
            ' the credit. Any other DoH value moves it to credit and zeroes the debit, so each row
            ' shows one amount and adds to one total.
            Monto = CDec(Fila("C13MonD"))
            If Fila("C13DOH") = "D" Then
                TotDebe = TotDebe + Monto
                Fila("C13MonH") = 0
            Else
                TotHaber = TotHaber + Monto
                Fila("C13MonH") = Fila("C13MonD")
                Fila("C13MonD") = 0

            End If

            DTCon13.AcceptChanges()

        Next
        ' Keeps the debit-minus-credit sign of SaldoAnt: 100 carried in, plus 50 debit, less 30
        ' credit gives 120.
        SaldoAct = SaldoAnt + TotDebe - TotHaber
        TxtTotDebe.Text = Format(TotDebe, "#,##0.00")
        TxtTotHaber.Text = Format(TotHaber, "#,##0.00")
        TxtSalActual.Text = Format(SaldoAct, "#,##0.00")
        DgCon13.AutoGenerateColumns = False
        DgCon13.DataSource = DTCon13

    End Sub
    Private Sub ValEjr()
        ' A blank year becomes 1990 and anything lower is raised to 1990. The box text is
        ' converted implicitly, so it must be numeric; SoloNumeros limits typed input to digits.
        If TxtEjr.Text = "" Then TxtEjr.Text = "1990"
        w13EJR = TxtEjr.Text
        If w13EJR < 1990 Then w13EJR = 1990
        TxtEjr.Text = w13EJR
    End Sub
    Private Sub ValPdo()
        ' Blank boxes become period 1. A start below 1 becomes 1, and an end before the start is
        ' set to the start, so 5 to 3 becomes 5 to 5. No upper bound is applied.
        If TxtPdoD.Text = "" Then TxtPdoD.Text = "1"
        w13PDOD = TxtPdoD.Text
        If w13PDOD < 1 Then w13PDOD = 1
        If TxtPdoH.Text = "" Then TxtPdoH.Text = "1"
        w13PDOH = TxtPdoH.Text
        If w13PDOH < w13PDOD Then w13PDOH = w13PDOD
        TxtPdoD.Text = w13PDOD
        TxtPdoH.Text = w13PDOH
    End Sub
    Private Sub ValCdc()
        ' The group is kept trimmed and upper-case in both the box and w13Cdc, and an empty group
        ' stops the checks. ConDTMem.wCon05c is loaded on first use. When the group's title is not
        ' found, a placeholder title is written into it and shown, and the check does not fail.
        TxtC13Cdc.Text = TxtC13Cdc.Text.Trim.ToUpper
        w13Cdc = TxtC13Cdc.Text
        If w13Cdc.Length < 1 Then
            TxtError = "Debe colocar el Grupo del Centro de Costo. "
            HayError = True
            Exit Sub
        End If
        If ConDTMem.wCon05c Is Nothing Then ConDTMem.CargarCon05c()
        ConDTMem.wCon05c.UbicaTitInDt(w13Cdc)
        If Not ConDTMem.wCon05c.Existe Then
            ConDTMem.wCon05c.C05NomT = "No Pude Ubicar Titulo De C./Costos"
        End If
        LblC13CDC.Text = ConDTMem.wCon05c.C05NomT.Trim

    End Sub

    Private Sub ValNiv()
        ' Levels reset to 0, so a blank box means level 0. Level 1 is required.
        w13Nv1 = 0
        w13Nv2 = 0
        w13Nv3 = 0
        w13Nv4 = 0
        If TxtC13Nv1.Text.Length > 0 Then w13Nv1 = TxtC13Nv1.Text
        If TxtC13NV2.Text.Length > 0 Then w13Nv2 = TxtC13NV2.Text
        If TxtC13NV3.Text.Length > 0 Then w13Nv3 = TxtC13NV3.Text
        If TxtC13NV4.Text.Length > 0 Then w13Nv4 = TxtC13NV4.Text
        If w13Nv1 = 0 Then
            TxtError = "Debe colocar el Centro de Costo. Use Doble Click para ver la lista"
            HayError = True
            Exit Sub
        End If
        ' Levels form a hierarchy, and a zero level clears the ones under it: 3, 0, 5, 7 becomes
        ' 3, 0, 0, 0.
        If w13Nv2 = 0 Then w13Nv3 = 0
        If w13Nv3 = 0 Then w13Nv4 = 0
        TxtC13Nv1.Text = CStr(w13Nv1)
        TxtC13NV2.Text = CStr(w13Nv2)
        TxtC13NV3.Text = CStr(w13Nv3)
        TxtC13NV4.Text = CStr(w13Nv4)

        If ConDTMem.wCon05c Is Nothing Then ConDTMem.CargarCon05c()
        ConDTMem.wCon05c.Ubicar_CdC_en_DT(w13Cdc, w13Nv1, w13Nv2, w13Nv3, w13Nv4)
        If Not ConDTMem.wCon05c.Existe Then
            ConDTMem.wCon05c.C05Nom = "No Pude Ubicar Descripcion De C./Costo"
        End If
        ' Appends the level description after the group title set by ValCdc, so ValCdc must run
        ' first.
        LblC13CDC.Text += " - " + ConDTMem.wCon05c.C05Nom


    End Sub
    Private Sub LimpiaDg()
        ' A new pick clears the last search's rows and totals, as an empty result does.
        If DTCon13 IsNot Nothing Then DTCon13.Clear()
        LblCanReg.Text = "Registros seleccionados 0 "
        DgCon13.AutoGenerateColumns = False
        DgCon13.DataSource = DTCon13
        TxtTotDebe.Text = "0"
        TxtTotHaber.Text = "0"
        TxtSalActual.Text = "0"
    End Sub

    Private Sub Ver_Comprobante(pIdeCpb)
        Cursor = Cursors.WaitCursor
        Dim Ver As New CH1205a
        Ver.ContCH1205a(pIdeCpb)
        Cursor = Cursors.Default
    End Sub
    Private Sub Ver_Detalle(pIdeMov)
        Dim Ver As New Ch1305a
        ' CInt needs the movement id cell to hold a number.
        Ver.ConCh1305_Uno(CInt(pIdeMov))
    End Sub

    ''' <summary>
    ''' Header clicks have a negative index and are ignored. Here Fila holds a column index, not a
    ''' row. Only the BTNCPB and BTNVER columns act, and they read the ids from the current row.
    ''' </summary>
    Private Sub DgCon13_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgCon13.CellClick
        If Me.DgCon13.RowCount < 1 Then Exit Sub
        Dim Fila As Integer = e.ColumnIndex
        If Fila < 0 OrElse e.RowIndex < 0 Then Exit Sub
        Dim ColName As String = Me.DgCon13.Columns(Fila).Name.Trim.ToUpper
        Select Case ColName
            Case "BTNCPB"
                Ver_Comprobante(Me.DgCon13.CurrentRow.Cells("C13IdeCpb").Value)
            Case "BTNVER"
                Ver_Detalle(Me.DgCon13.CurrentRow.Cells("C13IdeMov").Value)
            Case Else

        End Select
    End Sub

    ''' <summary>
    ''' CH0506a returns Nothing when no group is picked, and then the boxes and results stay as they
    ''' were. A pick sets w13Cdc at once, which the level picker needs, and clears the old results.
    ''' </summary>
    Private Sub TxtC13Cdc_DoubleClick(sender As Object, e As EventArgs) Handles TxtC13Cdc.DoubleClick

        Dim pNew As New CH0506a
        pNew.ContCh0506a(Nothing, Nothing)
        If pNew.RetornoCh0506a Is Nothing Then
            Exit Sub
        End If

        w13Cdc = pNew.RetornoCh0506a.C05CdCt
        w13CdcNom = pNew.RetornoCh0506a.C05Nomt
        TxtC13Cdc.Text = w13Cdc
        LblC13CDC.Text = w13CdcNom + vbCrLf + w13NivNom
        LimpiaDg()


    End Sub

    Private Sub TxtC13Nv1_DoubleClick(sender As Object, e As EventArgs) Handles TxtC13Nv1.DoubleClick
        ' The level picker only opens once w13Cdc holds a group, set by the group picker or a
        ' previous search; text typed in the group box alone doesn't count. A pick fills all four
        ' level boxes and clears the old results.
        If w13Cdc <> "" Then
            Dim pNew As New CH0506b
            pNew.ConCh0506b(w13Cdc, Nothing, Nothing)
            If pNew.RetornoCh0506b Is Nothing Then
                Exit Sub
            End If
            TxtC13Nv1.Text = CStr(pNew.RetornoCh0506b.C05Nv1)
            TxtC13NV2.Text = CStr(pNew.RetornoCh0506b.C05Nv2)
            TxtC13NV3.Text = CStr(pNew.RetornoCh0506b.C05Nv3)
            TxtC13NV4.Text = CStr(pNew.RetornoCh0506b.C05Nv4)
            LblC13CDC.Text = pNew.RetornoCh0506b.C05Nom
            LimpiaDg()
        End If

    End Sub
    Private Sub SoloNumeros_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
        Handles TxtC13NV2.KeyPress,
                TxtC13NV3.KeyPress,
                TxtC13NV4.KeyPress,
                TxtC13Nv1.KeyPress,
                TxtEjr.KeyPress,
                TxtPdoD.KeyPress,
                TxtPdoH.KeyPress

        Dim key As Char = e.KeyChar
        ' Only the digits 0 to 9 and Backspace get through. Every other key is swallowed.
        If (key >= "0"c AndAlso key <= "9"c) Or (key = ChrW(Keys.Back)) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Validation has to come first, because the query reads the w13 fields it sets.
    ''' </summary>
    Private Sub BtnBuscar_Click(sender As Object, e As EventArgs) Handles BtnBuscar.Click
        ValidaTodo()
        Cursor = Cursors.WaitCursor
        If Not HayError Then UbicaCpb13()
        Cursor = Cursors.Default


    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Close()
    End Sub

    Private Sub BtnImprimir_Click(sender As Object, e As EventArgs) Handles BtnImprimir.Click

        ' The report's data set has a one-row header table, Con13, and a detail table, DgCon13,
        ' with one row per grid row. Both use ID 1.
        Dim dts As dsCh1309CorteCentroCos = New dsCh1309CorteCentroCos()
        Dim opcionImpresion As HsUtil.OpcionesImpresion = New HsUtil.OpcionesImpresion()

        ' Cancelling the print options disposes the dialog and prints nothing.
        If opcionImpresion.ShowDialog() = DialogResult.Cancel Then
            opcionImpresion.Dispose()
            Exit Sub
        End If
        Cursor = Cursors.WaitCursor
        Dim ww As New Ch1309CorteCentroCos
        Try
            Dim Fila As DataRow

            Fila = dts.Tables("Con13").NewRow
            Fila("ID") = 1
            Fila("LblCiaNam") = ConDTMem.wCon01c.C01Nom.Trim
            Fila("TxtEjr") = TxtEjr.Text
            Fila("TxtPdoD") = TxtPdoD.Text
            Fila("TxtPdoH") = TxtPdoH.Text
            Fila("TxtC03CdC") = TxtC13Cdc.Text
            ' Levels are joined to the group as group-Nv1.Nv2.Nv3.Nv4, skipping any that are 0 or
            ' blank, and the label text follows. For example, group AB with levels 3, 2, 0, 0
            ' gives AB-3.2, then a space and the label.
            If TxtC13Nv1.Text <> "0" And TxtC13Nv1.Text.Trim.Length > 0 Then
                Fila("TxtC03CdC") &= "-" + TxtC13Nv1.Text
            End If
            If TxtC13NV2.Text <> "0" And TxtC13NV2.Text.Trim.Length > 0 Then
                Fila("TxtC03CdC") &= "." + TxtC13NV2.Text
            End If
            If TxtC13NV3.Text <> "0" And TxtC13NV3.Text.Trim.Length > 0 Then
                Fila("TxtC03CdC") &= "." + TxtC13NV3.Text
            End If
            If TxtC13NV4.Text <> "0" And TxtC13NV4.Text.Trim.Length > 0 Then
                Fila("TxtC03CdC") &= "." + TxtC13NV4.Text
            End If
            Fila("TxtC03CdC") &= " " + LblC13CDC.Text
            Fila("TxtSalAnter") = TxtSalAnter.Text
            Fila("TxtTotDebe") = TxtTotDebe.Text
            Fila("TxtTotHaber") = TxtTotHaber.Text
            Fila("TxtSalActual") = TxtSalActual.Text

            dts.Tables("Con13").Rows.Add(Fila)
            Dim Row As DataGridViewRow

            ' Grid columns are copied by name. Columns with no same-named column in DgCon13 are
            ' skipped, and blank cells leave the field unset. FormattedValue copies the text as
            ' the grid shows it.
            For Each Row In DgCon13.Rows()
                Fila = dts.Tables("DgCon13").NewRow
                Fila("ID") = 1
                Dim aCol As DataGridViewColumn
                Dim Cell As DataGridViewCell
                Dim ColName As String
                For Each aCol In DgCon13.Columns
                    ColName = aCol.Name
                    If dts.Tables("DgCon13").Columns.Item(ColName) Is Nothing Then Continue For
                    Cell = Row.Cells(ColName)
                    If Cell.Value.ToString <> "" Then
                        If Cell.Value.ToString.Trim <> "" Then
                            Fila(ColName) = Row.Cells(ColName).FormattedValue
                        End If
                    End If
                Next
                dts.Tables("DgCon13").Rows.Add(Fila)
            Next
            ww.SetDataSource(dts)


            Cursor = Cursors.Arrow

            ' Prints one copy of all pages to the chosen printer, or shows the report in a viewer
            ' dialog.
            If opcionImpresion.OpcionesImpresion.PorImpresora Then
                ww.PrintOptions.PrinterName = opcionImpresion.OpcionesImpresion.PrinterSetting.PrinterName
                ww.PrintToPrinter(1, False, 0, 0)
            Else
                Dim im As ImpresionPantalla = New ImpresionPantalla()
                im.CRViewer.ReportSource = ww
                im.ShowDialog()
                im.Dispose()
                im = Nothing
            End If
        Catch ex As Exception
            Throw ex
        Finally
            opcionImpresion.Dispose()
            ww.Dispose()

            Cursor = Cursors.Arrow
        End Try

    End Sub

End Class
