' Shows account balances for one company and fiscal year over a chosen period range, account range
' and level, loaded from the totals table joined to the account master. ContCh1121a sets defaults,
' runs a first search and opens the form. ValidaTodo then runs the checks ValEjr, ValPdo and
' ValCuenta in order, so that UbicaSaldo builds its filter from normalized values. FormatearData
' labels the total rows, binds the grid and fills the debit, credit and balance boxes. Grid
' clicks, the lookup buttons and the level box re-run the search, and the print and Excel handlers
' export whatever the grid currently shows.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Imports SaguComun

Public Class Ch1121a

    Private ww13 As clCon13 = Nothing
    Private DTCon11 As DataTable = Nothing
    Private DTWrk As DataTable
    Private Fila As DataRow     ' Para Agregar Filas
    Private FilaW As DataRow        ' Para Agregar Filas
    Private Colu As DataColumn        ' Para Agregar Filas

    Private strTabla As String
    Private strCampos As String
    Private strFiltro As String
    Private strOrden As String

    Private FechaHoy As Date = Date.Now
    Private FechaIso As String = String.Format("{0:yyyy-MM-dd}", FechaHoy)
    Private PrgTitulo As String
    Private TxtError As String
    Private HayError As Boolean
    ''' <summary>
    ''' While True, BoxNivel_SelectedIndexChanged returns at once, so setting the level box inside
    ''' ValidaTodo does not start a second query in the middle of validation.
    ''' </summary>
    Private wNoBusqueNivel As Boolean = True
    Private w13CtaD As String
    Private w13CtaH As String
    Private w13Ejer As Integer
    Private w13PDOD As Integer
    Private w13PDOH As Integer
    ''' <summary>
    ''' Deepest account level to include; UbicaSaldo keeps rows whose C1tNro is at most this value.
    ''' </summary>
    Private w13tNro As Integer = 0
    Private WrTotDeb As Decimal = 0
    Private WrTotHab As Decimal = 0
    Private SaldoAct As Decimal
    ''' <summary>
    ''' The trailing spaces are needed because the alias is appended directly, so "Con11Tot " plus
    ''' "a Left Join" gives "Con11Tot a Left Join".
    ''' </summary>
    Private tCon03c As String = "Con03 "
    Private tCon11t As String = "Con11Tot "

    Public Function ContCh1121a() As String
        PrgTitulo = Me.Name & ": Saldos de Cuentas "
        Text = Me.Name & ",  Operador: " & SegSagu.wp03a.P03aNombre.Trim & ", Nivel: " & SegSagu.wp03a.P03aNIV
        ' When parCualMotor is 3, both table names get the P01LConD prefix and a dot.
        If parCualMotor = 3 Then
            tCon03c = SegSagu.wp01a.P01LConD.Trim & "." & tCon03c
            tCon11t = SegSagu.wp01a.P01LConD.Trim & "." & tCon11t
        End If
        LblCia.Text = ConDTMem.wCon01c.C01Nom.Trim

        ' Default range: index 1 to index 12 of the period boxes, and the first level entry.
        BoxPdoD.SelectedIndex = 1
        BoxPdoH.SelectedIndex = 12
        BoxNivel.SelectedIndex = 0

        ' The first search runs before the form is shown, so the grid is already filled when it
        ' opens; "Ok" is returned after the dialog closes, whatever the user did.
        ValidaTodo()
        ShowDialog()
        Return "Ok"
    End Function

    Private Sub ValidaTodo()
        HayError = False
        wNoBusqueNivel = True
        Me.Cursor = Cursors.WaitCursor
        ' Each step runs only if no earlier step set HayError, and UbicaSaldo comes last because
        ' it reads w13Ejer, the period bounds, w13tNro and the padded accounts set by the checks.
        If Not HayError Then ValEjr()
        If Not HayError Then ValPdo()
        If Not HayError Then ValCuenta()
        If Not HayError Then UbicaSaldo()
        Me.Cursor = Cursors.Default

        If HayError Then
            ' An error with an empty message ends the search without showing a message box.
            If TxtError <> "" Then MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
        wNoBusqueNivel = False
    End Sub

    Private Sub UbicaSaldo()
        strTabla = tCon11t & "a Left Join " & tCon03c & "b on C03Cia=" & ConDTMem.wCon01c.C01Cta & " and C03Ctal=C1tCtal"
        strCampos = "C03CtaE, C03Nom, C03Top, a.*, (C1tDEB-C1tHAB) as C1tSaldo"
        strFiltro = "C1tCIA = " & ConDTMem.wCon01c.C01Cia & " AND C1tEJR = " & w13Ejer & " AND C1tPdo >= " & w13PDOD & " AND C1tPdo <= " & w13PDOH
        If TxtCuentaD.Text.Length > 0 Then
            If TxtCuentaD.Text = TxtCuentaH.Text Then
                ' With equal bounds, the typed account is used as a prefix, so "11" matches every
                ' account that begins with 11, at any length.
                strFiltro = strFiltro & " and C1TCTAL Like '" & TxtCuentaD.Text.Replace("'", "''") & "%'"
            Else
                ' Otherwise the 13-character padded bounds from ValCuenta are compared as strings.
                strFiltro = strFiltro & " AND C1tCtal >= '" & w13CtaD.Replace("'", "''") & "' AND C1TCtal <= '" & w13CtaH.Replace("'", "''") & "'"
            End If
        End If
        strFiltro = strFiltro & " AND C1tNro <= " & w13tNro
        strOrden = "Order by C1tCtal, C1tPDO"
        DTCon11 = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)

        LblCanReg.Text = "Registros seleccionados " & DTCon11.Rows.Count & " "

        ' With no rows, the empty table is still bound, so the grid clears and the totals show 0.
        If DTCon11.Rows.Count < 1 Then
            TxtError = "Esta Cuenta NO tiene registros en este Lapso "
            HayError = True
            DgCon11.DataSource = DTCon11
            TxtTotDebe.Text = "0"
            TxtTotHaber.Text = "0"
            TxtSalActual.Text = "0"
        Else
            FormatearData()
        End If

    End Sub

    Sub FormatearData()
        Dim Cual As Integer
        Dim Fil As DataRow
        For Giro As Integer = 0 To DTCon11.Rows.Count - 1
            Fil = DTCon11.Rows(Giro)
            Cual = Fil.Item("C1tNro")
            ' Rows with level number 0 get a fixed code, name and type "T", so they show as
            ' company totals.
            If Cual = 0 Then
                Fil.Item("C03CtaE") = "T"
                Fil.Item("C03Nom") = "Total Cia. (1...9)"
                Fil.Item("C03Top") = "T"
            End If
        Next
        ' AcceptChanges marks these label edits as unchanged rows in the table.
        DTCon11.AcceptChanges()
        DgCon11.AutoGenerateColumns = False
        DgCon11.DataSource = DTCon11

        WrTotDeb = DTCon11.Compute("Sum(C1TDeb)", "")
        WrTotHab = DTCon11.Compute("Sum(C1THab)", "")
        ' C1tSaldo is computed in the query as debit minus credit, so this sum is the net balance
        ' of the selected rows.
        SaldoAct = DTCon11.Compute("Sum(C1TSaldo)", "")
        TxtTotDebe.Text = Format(WrTotDeb, "#,##0.00")
        TxtTotHaber.Text = Format(WrTotHab, "#,##0.00")
        TxtSalActual.Text = Format(SaldoAct, "#,##0.00")

    End Sub
    Private Sub ValEjr()
        ' A year with fewer than four characters is replaced by the company's current year, and
        ' the text is then converted to Integer.
        If TxtEjr.Text.Length < 4 Then
            TxtEjr.Text = ConDTMem.wCon01c.C01Ejr
        End If
        w13Ejer = TxtEjr.Text
    End Sub
    Private Sub ValPdo()
        ' The first two characters of each item give the period number, for example "03 ..." gives
        ' 3.
        w13PDOD = BoxPdoD.SelectedItem.substring(0, 2)
        w13PDOH = BoxPdoH.SelectedItem.substring(0, 2)
        If w13PDOH < w13PDOD Then
            w13PDOH = w13PDOD
            ' The code uses a period number as its list index, so the end box is moved back to the
            ' start period.
            BoxPdoH.SelectedIndex = w13PDOH
        End If
    End Sub

    Private Sub ValCuenta()
        'Verificando Cuenta Desde
        TxtCuentaD.Text = TxtCuentaD.Text.Trim
        ' An empty start account becomes "1".
        If TxtCuentaD.Text.Length < 1 Then
            TxtCuentaD.Text = "1"
        End If

        'Verificando Cuenta Hasta
        If TxtCuentaH.Text.Length < 1 Then
            TxtCuentaH.Text = TxtCuentaD.Text
        End If
        ' This is a string comparison, so with "2" and "10" the end becomes "2", because "2" sorts
        ' after "10".
        If TxtCuentaD.Text > TxtCuentaH.Text Then
            TxtCuentaH.Text = TxtCuentaD.Text
        End If

        'Hallando Nivel de las Cuentas a Buscar
        w13tNro = BoxNivel.SelectedItem.substring(0, 1)
        ' The minimum level comes from the length of the end account: for example, "1101" has
        ' length 4, which falls in Case Is > 2, so level 3.
        Dim NivelCuenta As Integer = TxtCuentaH.Text.Length
        Select Case NivelCuenta
            Case Is > 11
                NivelCuenta = 7
            Case Is > 9
                NivelCuenta = 6
            Case Is > 6
                NivelCuenta = 5
            Case Is > 4
                NivelCuenta = 4
            Case Is > 2
                NivelCuenta = 3
            Case Is > 1
                NivelCuenta = 2
            Case Else
                NivelCuenta = 1
        End Select

        ' If the chosen level is shallower than that account, the box is raised to the matching
        ' entry and the level is read again.
        If w13tNro < NivelCuenta Then
            BoxNivel.SelectedIndex = NivelCuenta - 1
        End If
        w13tNro = BoxNivel.SelectedItem.substring(0, 1)
        TxtC03Top.Text = w13tNro

        'Normalizando a 13 caracteres las Cuentas
        w13CtaD = TxtCuentaD.Text & "0000000000000"
        w13CtaD = w13CtaD.Substring(0, 13)
        w13CtaH = TxtCuentaH.Text & "0000000000000"
        w13CtaH = w13CtaH.Substring(0, 13)
    End Sub

    ''' <summary>
    ''' Opens the Ch0306a lookup. If it returns nothing, the account stays as it was; otherwise it
    ''' takes the chosen C03CtaE with the dots removed.
    ''' </summary>
    Private Sub VerDirCta(ByRef wCuenta As String)
        Dim wwDir As New Ch0306a
        wwDir.ConCH0306a(wCuenta, " ", Nothing)
        If wwDir.RetornoCh0306a Is Nothing Then Exit Sub
        wCuenta = wwDir.RetornoCh0306a.C03CtaE
        wCuenta = wCuenta.Replace(".", "")
    End Sub
    Private Sub TxtEjr_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtEjr.KeyPress
        Dim tecla As Char = e.KeyChar
        ' Only digits and Backspace pass; every other key is swallowed.
        If (tecla >= "0"c AndAlso tecla <= "9"c) Or tecla = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub TxtCuentaD_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtCuentaD.KeyPress
        Dim tecla As Char = e.KeyChar
        If (tecla >= "0"c AndAlso tecla <= "9"c) Or tecla = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
        ' Keeps the end account in step with the start account, so typing a start account gives a
        ' one-account range by default.
        TxtCuentaH.Text = TxtCuentaD.Text
    End Sub

    Private Sub TxtCuentaH_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtCuentaH.KeyPress
        Dim tecla As Char = e.KeyChar
        If (tecla >= "0"c AndAlso tecla <= "9"c) Or tecla = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub BtnBuscar_Click(sender As Object, e As EventArgs) Handles BtnBuscar.Click
        ValidaTodo()
    End Sub

    Private Sub BtnImprimir_Click(sender As Object, e As EventArgs) Handles BtnImprimir.Click
        ' The report reads a typed dataset: one header row in Con13, then one DgCon13 row for each
        ' grid row.
        Dim ordenes As New dsCh1121SaldoCuenta
        Dim Columnas As New HsUtil.OpcionesImpresion
        ' Cancelling the print options dialog ends the routine before any report object is
        ' created.
        If Columnas.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
            Columnas.Dispose()
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        Dim Reporte As New Ch1121SaldoCuenta
        Try
            Dim Fila As DataRow
            Fila = ordenes.Tables("Con13").NewRow
            Fila.Item("ID") = 1
            Fila.Item("LblCiaNam") = ConDTMem.wCon01c.C01NomL.Trim
            Fila.Item("TxtEjr") = TxtEjr.Text
            Fila.Item("TxtPdoD") = BoxPdoD.Text
            Fila.Item("TxtPdoH") = BoxPdoH.Text
            If TxtCuentaD.Text.Length > 0 Then
                Fila.Item("TxtCuenta") = TxtCuentaD.Text & " - " & TxtC03Top.Text
            End If

            Fila.Item("TxtTotDebe") = TxtTotDebe.Text
            Fila.Item("TxtTotHaber") = TxtTotHaber.Text
            Fila.Item("TxtSalActual") = TxtSalActual.Text
            ordenes.Tables("Con13").Rows.Add(Fila)

            For Each row As DataGridViewRow In Me.DgCon11.Rows
                Fila = ordenes.Tables("DgCon13").NewRow
                Fila.Item("ID") = 1
                Dim Columna As DataGridViewCell
                Dim Titulo As String
                For Each column As DataGridViewColumn In DgCon11.Columns
                    Titulo = column.Name
                    ' Only grid columns that also exist in the report table are copied, and blank
                    ' cells are skipped, so those report fields stay unset.
                    If ordenes.Tables("DgCon13").Columns(Titulo) Is Nothing Then Continue For
                    Columna = row.Cells(Titulo)
                    If Columna.Value.ToString = "" Or Columna.Value.ToString.Trim = "" Then Continue For
                    ' FormattedValue is used so that the report shows the same text as the grid.
                    Fila.Item(Titulo) = row.Cells(Titulo).FormattedValue
                Next
                ordenes.Tables("DgCon13").Rows.Add(Fila)
            Next

            Reporte.SetDataSource(ordenes)
            Me.Cursor = Cursors.Arrow
            ' The report goes to the selected printer, or otherwise to a preview window shown as a
            ' dialog.
            If Columnas.OpcionesImpresion.PorImpresora Then
                Reporte.PrintOptions.PrinterName = Columnas.OpcionesImpresion.PrinterSetting.PrinterName
                Reporte.PrintToPrinter(1, False, 0, 0)
            Else
                Dim Vista As New HsUtil.ImpresionPantalla
                Vista.CRViewer.ReportSource = Reporte
                Vista.ShowDialog()
                Vista.Dispose()
                Vista = Nothing
            End If
        Catch ex As Exception
            Throw ex
        Finally
            Columnas.Dispose()
            Reporte.Dispose()
            Me.Cursor = Cursors.Arrow
        End Try
    End Sub

    Private Sub DgCon11_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgCon11.CellClick
        If DTCon11 Is Nothing Then Exit Sub
        If DTCon11.Rows.Count < 1 Then Exit Sub
        If DgCon11.RowCount > 0 Then
            Dim columnactual = e.ColumnIndex
            If columnactual < 0 OrElse e.RowIndex < 0 Then Exit Sub
            Dim nombreColumna As String = DgCon11.Columns(columnactual).Name.Trim.ToUpper
            If nombreColumna = "BTNVER" Then
                ' Only the BTNVER column acts on a click. Type "M" rows open the CH1307a detail
                ' for that account and period; any other type drills down on the clicked account.
                Dim wlaclase As String = DgCon11.CurrentRow.Cells("C03Top").Value
                If wlaclase = "M" Then
                    ww13 = New clCon13
                    ww13.C13Cia = ConDTMem.wCon01c.C01Cia
                    ww13.C03CtaE = DgCon11.CurrentRow.Cells("C03CtaE").Value.ToString
                    ' The detail form gets the same start and end period, so it covers just the
                    ' clicked row's period.
                    ww13.C13Ejr = w13Ejer
                    ww13.w13PdoD = DgCon11.CurrentRow.Cells("C1TPdo").Value
                    ww13.w13PdoH = ww13.w13PdoD
                    Dim wwch1307a As New CH1307a
                    wwch1307a.ContCH1307b(ww13)
                Else
                    TxtCuentaD.Text = DgCon11.CurrentRow.Cells("C03CtaE").Value.ToString
                    ' Drill-down searches the clicked account with its dots removed, as a prefix,
                    ' in its own period only, with the level box moved to index 6.
                    TxtCuentaD.Text = TxtCuentaD.Text.Replace(".", "")
                    TxtCuentaH.Text = TxtCuentaD.Text
                    w13PDOD = DgCon11.CurrentRow.Cells("C1TPdo").Value.ToString
                    BoxPdoD.SelectedIndex = w13PDOD
                    BoxPdoH.SelectedIndex = w13PDOD
                    BoxNivel.SelectedIndex = 6
                    ValidaTodo()
                End If
            End If
        End If
    End Sub

    Private Sub BoxNivel_SelectedIndexChanged(sender As Object, e As EventArgs) Handles BoxNivel.SelectedIndexChanged
        ' Outside validation, a new level re-runs only the query, using the bounds already
        ' computed by the last ValidaTodo.
        If wNoBusqueNivel Then Exit Sub
        w13tNro = BoxNivel.SelectedItem.substring(0, 1)
        TxtC03Top.Text = w13tNro
        UbicaSaldo()
    End Sub

    Private Sub BtnCuenta1_Click(sender As Object, e As EventArgs) Handles BtnCuenta1.Click
        TxtCuentaD.Text = TxtCuentaD.Text.Trim
        ' The Text property is passed ByRef, and Visual Basic copies the returned value back into
        ' it after the call.
        VerDirCta(TxtCuentaD.Text)
        ValidaTodo()
    End Sub


    Private Sub BtnCuenta2_Click(sender As Object, e As EventArgs) Handles BtnCuenta2.Click
        TxtCuentaH.Text = TxtCuentaH.Text.Trim
        VerDirCta(TxtCuentaH.Text)
        ValidaTodo()
    End Sub

    Private Sub BtnExcel_Click(sender As Object, e As EventArgs) Handles BtnExcel.Click
        Dim wTitu As String
        ' The title lines are joined with "¬" before they are passed to HojaDeExcel along with the
        ' grid.
        wTitu = Me.Name & " " & FechaIso & "¬"
        wTitu = wTitu & "Saldo de Cuentas             Fecha: " & ConDTMem.wCon00a.C00Hoy & "¬"
        wTitu = wTitu & "    DEBE: " & TxtTotDebe.Text & "    HABER: " & TxtTotHaber.Text
        wTitu = wTitu & "    Saldo: " & TxtSalActual.Text & "¬"
        Me.Cursor = Cursors.WaitCursor
        HsUtil.DgToExcel.HojaDeExcel(Me.Name, DgCon11, wTitu)
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        ' Closing the form lets ShowDialog in ContCh1121a return.
        Me.Close()
    End Sub


End Class
