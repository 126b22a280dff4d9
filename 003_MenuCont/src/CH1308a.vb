' Shows a modal window that lists the ledger movements of one auxiliary, identified by a group and
' an auxiliary number, within an exercise and a period range. It also shows the opening balance,
' the debit and credit totals and the resulting balance, and can print the list through a Crystal
' report. ContCH1308a prefills the filters from its arguments and opens the form. The Buscar
' button runs the validators in a fixed order; they fill the w13 fields that UbicaCpb13 uses to
' build the query, and UbicaSaldoAnterior computes the opening balance. FormatearData then
' rewrites the placeholder columns of each returned row and sums its amounts, while the
' double-click pickers replace the group or auxiliary and clear the previous results.
Option Strict Off
Option Explicit On

Imports HsUtil
Imports CrystalDecisions.CrystalReports.Engine

Public Class CH1308a

    Dim ww11s As clCon11s = Nothing
    Dim ww12a As clCon12 = Nothing

    Dim ww13a As clCon13 = Nothing
    Dim ww13b As clCon13 = Nothing

    ''' <summary>
    ''' Program code of this window; the title in PrgTitulo starts with the same text.
    ''' </summary>
    Dim Programa As String = "CH1308a"

    'Aras para los Datatable
    Dim DTCon13 As DataTable
    Dim DTWrk As DataTable
    Dim Fila As DataRow
    Dim FilaW As DataRow
    Dim Colu As DataColumn

    Dim strTabla As String
    Dim strCampos As String
    Dim strFiltro As String
    Dim strOrden As String

    ''' <summary>
    ''' Value handed back by ContCH1308a once the modal window closes; it starts as "Ok".
    ''' </summary>
    Dim strRetorno As String = "Ok"
    Dim AreaRetorno As String
    Dim MatrizRetorno() As String

    'Variables Hs_SisCont
    Dim FechaHoy As DateTime = DateTime.Now
    Dim FechaIso As String = String.Format("{0:yyyy-MM-dd}", FechaHoy)

    Dim PrgTitulo As String = " CH1308a - Corte de Cuenta por Auxiliar  "

    Dim TxtError As String

    Dim HayError As Boolean

    Dim IN49 As Boolean

    Dim C01Cia As Integer = 0
    Dim C01Nom As String

    ''' <summary>
    ''' Company whose chart of accounts is joined to the detail rows as C03Cia; it is loaded
    ''' separately from C01Cia, so the two can differ.
    ''' </summary>
    Dim C01CTA As Integer = 0

    ''' <summary>
    ''' Working keys copied from the text boxes by the Val routines; UbicaCpb13 and
    ''' UbicaSaldoAnterior read only these fields, never the text boxes.
    ''' </summary>
    Dim w13CIA As Integer
    Dim w13EJR As Integer
    Dim w13PDO As Integer
    Dim w13TIP As Integer
    Dim w13NRO As Integer
    Dim w13CPB As Integer
    Dim w13REF As Integer

    Dim w13Ide As Integer
    Dim w13IdeNom As String
    Dim w13Aux As Integer
    Dim w13AuxNom As String

    Dim w13DoH As String
    Dim w13PDOD As Integer
    Dim w13PDOH As Integer
    Dim w13FEH As Date

    ''' <summary>
    ''' SaldoAnt is the balance before the first selected period; SaldoAct is SaldoAnt plus the
    ''' period debits minus the period credits.
    ''' </summary>
    Dim SaldoAnt As Decimal
    Dim SaldoAct As Decimal

    ''' <summary>
    ''' Table names end in a space and are trimmed where they are joined into the FROM list;
    ''' ContCH1308a may prefix them with a qualifier and a dot.
    ''' </summary>
    Dim tCon03c As String = "Con03 "
    Dim tCon06h As String = "Con06h "
    Dim tCon06i As String = "Con06i "
    Dim tCon07c As String = "Con07Cpt "
    Dim tCon13d As String = "Con13det "

    ''' <summary>
    ''' Fills the filter boxes from the arguments but not the w13 fields, so nothing is queried
    ''' until Buscar runs the validators; blocks on ShowDialog and returns strRetorno after the
    ''' window closes.
    ''' </summary>
    Public Function ContCH1308a(ByVal pIdeNro As Integer, pAuxNro As Integer, ByVal pEjr As Integer, ByVal pPdoD As Integer, ByVal pPdoH As Integer) As String

        Me.Text = Me.Text + "  Operador: " + SaguComun.SegSagu.Wp03a.P03aNombre.Trim + ", Nivel: " + CStr(SaguComun.SegSagu.Wp03a.P03aNIV)

        ' Under engine 3, each table name is qualified with the P01LConD value plus a dot, giving
        ' names such as Con13det qualified by that prefix.
        If SaguComun.Conex.parCualMotor = 3 Then
            tCon03c = SaguComun.SegSagu.Wp01a.P01LConD.Trim + "." + tCon03c
            tCon06h = SaguComun.SegSagu.Wp01a.P01LConD.Trim + "." + tCon06h
            tCon06i = SaguComun.SegSagu.Wp01a.P01LConD.Trim + "." + tCon06i
            tCon07c = SaguComun.SegSagu.Wp01a.P01LConD.Trim + "." + tCon07c
            tCon13d = SaguComun.SegSagu.Wp01a.P01LConD.Trim + "." + tCon13d
        End If

        LblCia.Text = SaguComun.ConDTMem.wCon01c.C01Nom.Trim
        C01Cia = SaguComun.ConDTMem.wCon01c.C01Cia
        C01Nom = SaguComun.ConDTMem.wCon01c.C01Nom.Trim
        C01CTA = SaguComun.ConDTMem.wCon01c.C01Cta

        TxtC13Ide.Text = CStr(pIdeNro)
        TxtC13AUX.Text = CStr(pAuxNro)

        TxtEjr.Text = CStr(pEjr)
        TxtPdoD.Text = CStr(pPdoD)
        TxtPdoH.Text = CStr(pPdoH)


        Me.ShowDialog()

        Return strRetorno

    End Function

    ''' <summary>
    ''' HayError is reset and then short-circuits every later step, so the first failing validator
    ''' decides the message; ValIde must run before ValAux because ValAux reads w13Ide and appends
    ''' to the label that ValIde sets.
    ''' </summary>
    Private Sub ValidaTodo()

        HayError = False
        Me.Cursor = Cursors.WaitCursor

        If Not HayError Then ValEjr()
        If Not HayError Then ValPdo()

        If Not HayError Then ValIde()
        If Not HayError Then ValAux()

        If Not HayError Then UbicaCpb13()

        Me.Cursor = Cursors.Default

        If HayError Then
            ' A validator can set HayError with an empty TxtError, in which case no message box is
            ' shown.
            If TxtError <> "" Then
                MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Runs an implicit join of the movement detail with the account chart (matching C13CtaL) and
    ''' the concept table (matching C13Cod), restricted to company, exercise, period range, group
    ''' and auxiliary.
    ''' </summary>
    Private Sub UbicaCpb13()

        'Este metodo lee el detalle de Contable Con13
        'Antes de entrar a este metodo deben estar totalmente
        'validados todos los campos suministrados por el usuario

        'Llena la tabla temporal del DataSet
        strTabla = tCon13d.Trim + ", " + tCon03c.Trim + ", " + tCon07c
        ' The columns selected as ' ' are placeholders that FormatearData overwrites with
        ' formatted text for the grid.
        strCampos = "C13IdeCpb, C13IdeMov, C03CtaE, C13CdcL, ' ' as C13EyP, ' ' as C13CpbX, ' ' as C13NroX, "
        strCampos += "C13Mon, ' ' as C13MonD, ' ' as C13MonH, C13Ref, C13FehR, C07Nom, C13Cod, C13Sys, C13DoH, "
        strCampos += "C03Nom, C13Ejr, C13Pdo, C13Tip, C13Cpb, C13Nro"

        strFiltro = "C13CIA=" + CStr(C01Cia) + " AND C13EJR=" + CStr(w13EJR)
        strFiltro += " AND C13PDO>=" + CStr(w13PDOD)
        strFiltro += " AND C13PDO<=" + CStr(w13PDOH)
        strFiltro += " and C13IDE=" + CStr(w13Ide) + " AND C13AUX=" + CStr(w13Aux)
        strFiltro += " and C03Cia=" + CStr(C01CTA) + " and C03CtaL=C13CtaL and C07Cod=C13Cod"

        strOrden = "Order by C13EJR, C13PDO, C13CtaL, C13CdcL, C13DoH"

        DTCon13 = SaguComun.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)

        LblCanReg.Text = "Registros seleccionados " + CStr(DTCon13.Rows.Count) + " "

        ' The opening balance is computed before the empty check, so it is shown even when the
        ' range has no movements.
        UbicaSaldoAnterior()

        ' With no rows the current balance equals the opening balance and the error stops the
        ' caller from continuing.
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

    ''' <summary>
    ''' Asks clCon11s for the debit and credit totals from period 0 up to the period before PdoD,
    ''' for example periods 0 to 2 when PdoD is 3, and stores their difference as the opening
    ''' balance.
    ''' </summary>
    Private Sub UbicaSaldoAnterior()

        Dim TotDebeAnt As Decimal = 0D
        Dim TotHaberAnt As Decimal = 0D

        Dim w13PDODA As Integer = w13PDOD - 1

        SaldoAnt = 0

        ww11s = New clCon11s

        ww11s.C11Cia = C01Cia
        ww11s.C11Ejr = w13EJR
        ww11s.C11Ide = w13Ide
        ww11s.C11Aux = w13Aux

        ww11s.Ubicar_Saldo(w13EJR, 0, w13PDODA, TotDebeAnt, TotHaberAnt)

        ' Debit minus credit of whatever Ubicar_Saldo leaves in the two totals; if both stay 0,
        ' the opening balance is 0.
        SaldoAnt = TotDebeAnt - TotHaberAnt

        TxtSalAnter.Text = Format(SaldoAnt, "#,##0.00")

    End Sub

    ''' <summary>
    ''' Rewrites each row in place for display and accumulates debits and credits to produce the
    ''' closing balance.
    ''' </summary>
    Public Sub FormatearData()

        'Vamos a realizar operaciones sobre las columnas del Grid
        Dim w13CDCL As String
        Dim w13CDCL_X As String
        Dim Eyp As String
        Dim w13CpbX As String
        Dim w13NroX As String

        Dim w13MON As Decimal

        Dim j As Integer
        Dim TotDebe As Decimal = 0D
        Dim TotHaber As Decimal = 0D

        Dim myRow As DataRow

        For j = 0 To DTCon13.Rows.Count - 1

            myRow = Me.DTCon13.Rows(j)

            ' A non-blank cost-centre code is split into two-character groups, stopping at the
            ' first later group equal to 00, so 0102030000 becomes 01-02-03; at least six
            ' characters are read, eight or ten when the third or fourth group is not 00.
            w13CDCL = myRow("C13CDCL")

            If w13CDCL.Substring(0, 1) = " " Then
                w13CDCL_X = " "
            Else
                w13CDCL_X = w13CDCL.Substring(0, 2) + "-" + w13CDCL.Substring(2, 2)
                If w13CDCL.Substring(4, 2) <> "00" Then
                    w13CDCL_X += "-" + w13CDCL.Substring(4, 2)
                    If w13CDCL.Substring(6, 2) <> "00" Then
                        w13CDCL_X += "-" + w13CDCL.Substring(6, 2)
                        If w13CDCL.Substring(8, 2) <> "00" Then
                            w13CDCL_X += "-" + w13CDCL.Substring(8, 2)
                        End If
                    End If
                End If
            End If

            myRow("C13CDCL") = w13CDCL_X

            ' The period is padded to two digits and prefixed by the exercise and a dash, so
            ' period 3 gives the exercise followed by -03.
            Eyp = myRow("C13Pdo").ToString
            If Eyp.Length < 2 Then Eyp = "0" + Eyp
            Eyp = myRow("C13Ejr").ToString + "-" + Eyp
            myRow("C13EyP") = Eyp

            ' The voucher type is padded to two digits and the voucher number to seven, so type 5
            ' and voucher 123 give 05-0000123; C13NroX reuses the same type prefix with C13Nro.
            w13CpbX = myRow("C13Tip").ToString
            If w13CpbX.Length < 2 Then w13CpbX = "0" + w13CpbX
            w13NroX = myRow("C13Cpb").ToString
            Do Until w13NroX.Length >= 7
                w13NroX = "0" + w13NroX
            Loop
            w13NroX = w13CpbX + "-" + w13NroX
            myRow("C13CpbX") = w13NroX

            w13NroX = myRow("C13Nro").ToString
            Do Until w13NroX.Length >= 7
                w13NroX = "0" + w13NroX
            Loop
            w13NroX = w13CpbX + "-" + w13NroX
            myRow("C13NroX") = w13NroX

            'Para Efecto de sumatoria
            w13MON = CDec(myRow("C13Mon"))

            ' Only D counts as debit; any other value of C13DOH is summed as credit.
            If myRow("C13DOH") = "D" Then
                TotDebe += w13MON
                myRow("C13MonD") = Format(w13MON, "#,##0.00")
                myRow("C13MonH") = " "
            Else
                TotHaber += w13MON
                myRow("C13MonH") = Format(w13MON, "#,##0.00")
                myRow("C13MonD") = " "
            End If

            ' Commits each rewritten row so the display edits are not left pending as changes.
            DTCon13.AcceptChanges()

        Next

        'Totales del Filtro
        SaldoAct = SaldoAnt + TotDebe - TotHaber
        TxtTotDebe.Text = Format(TotDebe, "#,##0.00")
        TxtTotHaber.Text = Format(TotHaber, "#,##0.00")
        TxtSalActual.Text = Format(SaldoAct, "#,##0.00")

        DgCon13.AutoGenerateColumns = False
        DgCon13.DataSource = DTCon13

    End Sub

    ''' <summary>
    ''' An empty exercise becomes 1990, and any lower value is raised to 1990; there is no upper
    ''' limit.
    ''' </summary>
    Private Sub ValEjr()

        If TxtEjr.Text = "" Then TxtEjr.Text = "1990"

        w13EJR = CInt(TxtEjr.Text)

        If w13EJR < 1990 Then w13EJR = 1990
        TxtEjr.Text = CStr(w13EJR)

    End Sub

    ''' <summary>
    ''' The starting period is at least 1 and the ending period is at least the starting one, so a
    ''' range of 5 to 3 becomes 5 to 5.
    ''' </summary>
    Private Sub ValPdo()

        If TxtPdoD.Text = "" Then TxtPdoD.Text = "1"

        w13PDOD = CInt(TxtPdoD.Text)

        If w13PDOD < 1 Then w13PDOD = 1

        If TxtPdoH.Text = "" Then TxtPdoH.Text = "1"

        w13PDOH = CInt(TxtPdoH.Text)

        If w13PDOH < w13PDOD Then w13PDOH = w13PDOD

        TxtPdoD.Text = CStr(w13PDOD)
        TxtPdoH.Text = CStr(w13PDOH)

    End Sub

    ''' <summary>
    ''' A group of 0 is rejected; an unknown group is not an error, but the cached record's name is
    ''' replaced with a not-found text that is then shown.
    ''' </summary>
    Private Sub ValIde()

        If TxtC13Ide.Text = "" Then TxtC13Ide.Text = CStr(0)

        w13Ide = CInt(TxtC13Ide.Text)

        If w13Ide = 0 Then
            TxtError = "Debe colocar el Grupo o Tipo de Auxiliar. Use Doble Click para ver la lista"
            HayError = True
            Exit Sub
        End If

        'Verifica que el grupo de Auxiliar exista
        If SaguComun.ConDTMem.wCon06h Is Nothing Then SaguComun.ConDTMem.CargarCon06h()
        SaguComun.ConDTMem.wCon06h.Ubicar_En_Dt(w13Ide)
        If Not SaguComun.ConDTMem.wCon06h.Existe Then SaguComun.ConDTMem.wCon06h.C06NomH = "Not Encontre Grupo"
        LblC13AUX.Text = SaguComun.ConDTMem.wCon06h.C06NomH.Trim

    End Sub

    ''' <summary>
    ''' Works like ValIde for the auxiliary, looking it up by group and auxiliary together and
    ''' appending its name to the group name already in the label.
    ''' </summary>
    Private Sub ValAux()

        If TxtC13AUX.Text = "" Then TxtC13AUX.Text = CStr(0)

        w13Aux = CInt(TxtC13AUX.Text)

        If w13Aux = 0 Then
            TxtError = "Debe colocar el Numero de Auxiliar. Use Doble Click para ver la lista"
            HayError = True
            Exit Sub
        End If

        'Verifica que el Auxiliar exista
        If SaguComun.ConDTMem.wCon06i Is Nothing Then SaguComun.ConDTMem.CargarCon06i()
        SaguComun.ConDTMem.wCon06i.Ubicar_En_Dt(w13Ide, w13Aux)
        If Not SaguComun.ConDTMem.wCon06i.Existe Then SaguComun.ConDTMem.wCon06i.C06Nom = "Not Encontre Auxiliar"
        LblC13AUX.Text += " - " + SaguComun.ConDTMem.wCon06i.C06Nom.Trim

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

    Private Sub Ver_Comprobante(ByVal pIdeCpb)

        Me.Cursor = Cursors.WaitCursor

        Dim Ch1205a As New CH1205a

        Ch1205a.ContCH1205a(pIdeCpb)

        Me.Cursor = Cursors.Default

    End Sub

    Private Sub Ver_Detalle(ByVal pIdeMov)

        Dim Ch1305a As New Ch1305a

        Ch1305a.ConCh1305_Uno(CInt(pIdeMov))

    End Sub

    ''' <summary>
    ''' Dispatches on the clicked column's name, so the two button columns must keep the names
    ''' BTNCPB and BTNVER; CurrentRow is the row that was clicked.
    ''' </summary>
    Private Sub DgCon13_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgCon13.CellClick

        If DgCon13.RowCount < 1 Then Exit Sub

        Dim xColEvento As Integer = e.ColumnIndex

        ' Clicks on the row header report column -1, and on a column header row -1; both are ignored.
        If xColEvento < 0 OrElse e.RowIndex < 0 Then Exit Sub

        Dim xCol As String = DgCon13.Columns(xColEvento).Name.Trim.ToUpper

        If xCol = "BTNCPB" Then
            Ver_Comprobante(DgCon13.CurrentRow.Cells("C13IdeCpb").Value)
            Exit Sub
        End If

        If xCol = "BTNVER" Then
            Ver_Detalle(DgCon13.CurrentRow.Cells("C13IdeMov").Value)
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' If the picker is closed without a choice, its return is Nothing and the current selection
    ''' stays; the auxiliary is not reset, so the label still shows the earlier auxiliary name.
    ''' </summary>
    Private Sub TxtC13Ide_DoubleClick(sender As Object, e As EventArgs) Handles TxtC13Ide.DoubleClick

        Dim CH0606a As New CH0606a
        CH0606a.ContCh0606a()


        'Cuando regresa de CH0606, en la propiedad RetornoCh0606a quedaron los valores que se necesitan 
        If CH0606a.RetornoCh0606a Is Nothing Then Exit Sub

        'Acumula llave del Header
        w13Ide = CH0606a.RetornoCh0606a.C06IDEH
        w13IdeNom = CH0606a.RetornoCh0606a.C06NOMH

        'Coloca bien los datos en el Texbox
        TxtC13Ide.Text = CStr(w13Ide)
        LblC13AUX.Text = w13IdeNom + vbNewLine + w13AuxNom

        LimpiaDg()

    End Sub

    Private Sub TxtC13AUX_DoubleClick(sender As Object, e As EventArgs) Handles TxtC13AUX.DoubleClick

        'Si no esta validado el Far06h, salimos porque la llave no esta correcta
        If w13Ide <= 0 Then Exit Sub

        Dim CH0606b As New CH0606b
        CH0606b.ConCh0606b(w13Ide)

        If CH0606b.RetornoCh0606b Is Nothing Then Exit Sub

        w13Aux = CH0606b.RetornoCh0606b.C06Aux
        w13AuxNom = CH0606b.RetornoCh0606b.C06Nom

        TxtC13AUX.Text = CStr(w13Aux)

        LblC13AUX.Text = w13IdeNom + vbNewLine + w13AuxNom
        LimpiaDg()

    End Sub

    ''' <summary>
    ''' Shared by all five numeric boxes: only digits and backspace reach the control.
    ''' </summary>
    Private Sub TxtC13Ide_KeyPress(sender As Object, e As KeyPressEventArgs) _
        Handles TxtC13Ide.KeyPress, TxtC13AUX.KeyPress, TxtEjr.KeyPress, _
            TxtPdoD.KeyPress, TxtPdoH.KeyPress

        Dim ch As Char

        ' Get the character that was pressed. 
        ch = e.KeyChar()

        ' Check for a backspace or a number. 
        If (ch >= "0"c AndAlso ch <= "9"c) Or ch = ControlChars.Back Then
            ' Allow the key press to be handled normally. 
            e.Handled = False
        Else
            ' Suppress the keypress so the control never sees it. 
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' ValidaTodo already runs UbicaCpb13 when the validators pass; this handler calls it again
    ''' only if HayError is still False.
    ''' </summary>
    Private Sub BtnBuscar_Click(sender As Object, e As EventArgs) Handles BtnBuscar.Click

        ValidaTodo()

        Me.Cursor = Cursors.WaitCursor

        If Not HayError Then UbicaCpb13()

        Me.Cursor = Cursors.Default

    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Builds a typed dataset for the report: one header row in Con13 and one row in DgCon13 per
    ''' grid row, all linked by ID 1.
    ''' </summary>
    Private Sub BtnImprimir_Click(sender As Object, e As EventArgs) Handles BtnImprimir.Click

        Dim ds As New dsCh1308CorteCuentaAux

        Dim OpcionesImpresion As New OpcionesImpresion
        ' Cancelling the print options ends the handler before any report object is created.
        If OpcionesImpresion.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
            OpcionesImpresion.Dispose()
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor

        Dim oRpt As New CH1308CorteCuentaAux

        Try

            Dim row As DataRow

            row = ds.Tables("Con13").NewRow
            row("ID") = 1

            row("LblCiaNam") = SaguComun.ConDTMem.wCon01c.C01Nom.Trim

            'Insertamos el Header 
            row("TxtEjr") = TxtEjr.Text
            row("TxtPdoD") = TxtPdoD.Text
            row("TxtPdoH") = TxtPdoH.Text
            row("TxtC13Ide") = TxtC13Ide.Text
            ' The header key text is built as group, then " - auxiliary" when the auxiliary is
            ' neither 0 nor blank, then " - " and the label text.
            If TxtC13AUX.Text <> "0" Then
                If TxtC13AUX.Text.Trim.Length > 0 Then
                    row("TxtC13Ide") &= " - " + TxtC13AUX.Text
                End If
            End If
            row("TxtC13Ide") &= " - " + LblC13AUX.Text
            row("TxtSalAnter") = TxtSalAnter.Text
            row("TxtTotDebe") = TxtTotDebe.Text
            row("TxtTotHaber") = TxtTotHaber.Text
            row("TxtSalActual") = TxtSalActual.Text

            ds.Tables("Con13").Rows.Add(row)

            'Recorremos el grid para extraer de allí las líneas de detalles

            Dim dgRow As DataGridViewRow
            For Each dgRow In DgCon13.Rows
                row = ds.Tables("DgCon13").NewRow

                row("ID") = 1
                Dim dgCol As DataGridViewColumn
                For Each dgCol In DgCon13.Columns
                    Dim strColumnName As String = dgCol.Name
                    ' Only grid columns with a same-named column in the dataset table are copied,
                    ' and their formatted text is used; cells with blank text leave the dataset
                    ' field unset.
                    If ds.Tables("DgCon13").Columns(strColumnName) IsNot Nothing Then
                        Dim dgCell As DataGridViewCell = dgRow.Cells(strColumnName)

                        If dgCell.Value.ToString() <> "" Then
                            If dgCell.Value.ToString().Trim <> "" Then
                                row(strColumnName) = dgRow.Cells(strColumnName).FormattedValue
                            End If
                        End If


                    End If

                Next
                ds.Tables("DgCon13").Rows.Add(row)
            Next


            oRpt.SetDataSource(ds)

            Me.Cursor = Cursors.Arrow
            ' The user's choice sends one copy to the selected printer or opens a preview window.
            If OpcionesImpresion.OpcionesImpresion.PorImpresora Then
                Dim Impresora As String = OpcionesImpresion.OpcionesImpresion.PrinterSetting.PrinterName
                oRpt.PrintOptions.PrinterName = Impresora
                oRpt.PrintToPrinter(1, False, 0, 0)
            Else
                Dim ImprePrevio As New ImpresionPantalla
                ImprePrevio.CRViewer.ReportSource = oRpt
                ImprePrevio.ShowDialog()
                ImprePrevio.Dispose()
                ImprePrevio = Nothing
            End If

        Catch ex As Exception
            Throw ex
        Finally
            ' The options dialog and the report are released on every path, including the
            ' exception path.
            OpcionesImpresion.Dispose()
            oRpt.Dispose()
            Me.Cursor = Cursors.Arrow
        End Try

    End Sub

End Class
