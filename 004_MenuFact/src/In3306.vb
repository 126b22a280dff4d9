' A modal Windows Forms dialog that lists sales per customer for a date range, optionally narrowed
' by agency, division, customer number or customer name, and shows the summed gross, VAT and net
' amounts in one of two currencies. Prg_In3306 seeds the captions, filter boxes and date pickers
' from the shared FacDTMem data and then opens the form. A search runs ValidarDatos, which
' rebuilds the clInv33 filter object in ww33h from the controls, and then LeeInv33, which fills
' ww33h.Dt33 and caches the totals. Grid buttons and the currency checkbox reuse that same ww33h
' instance, so they only work after a search has created it.
Imports LanmedexFact

Public Class In3306
    '
    Private ww33h As clInv33 = Nothing
    '
    Private PrgTitulo As String = " VENTAS x Cliente"
    ''' <summary>
    ''' Holds the message of the last failing check; each validator overwrites it, and ValidarDatos
    ''' shows it only when HayError is set.
    ''' </summary>
    Private TxtError As String = ""
    Private HayError As Boolean = False
    Private wrkFecha As Date
    ''' <summary>
    ''' Cached totals for both currencies, so Cambio_Moneda can switch the display without querying
    ''' again.
    ''' </summary>
    Private wBruB As Decimal = 0
    Private wIvaB As Decimal = 0
    Private wNetB As Decimal = 0
    Private wIvaD As Decimal = 0
    Private wBruD As Decimal = 0
    Private wNetD As Decimal = 0
    Public Sub Prg_In3306()
        Me.Text = Me.Name + ", Operador:" + SegLanmedex.Wp03a.P03aNombre.Trim + ", Nivel:" + CStr(SegLanmedex.Wp03a.P03aNIV)
        PrgTitulo = Me.Name + PrgTitulo
        '
        LblCia.Text = FacDTMem.ww01a.I01Nom.Trim
        TxtI33Age.Text = CStr(FacDTMem.ww02a.I02Age)
        TxtI33Div.Text = CStr(FacDTMem.wwD01.D01Nro)
        wrkFecha = FacDTMem.ww00a.I00Hoy
        ' The pickers accept dates from 30 years before I00Hoy up to I00Hoy itself.
        wrkFecha = wrkFecha.AddYears(-30)
        DateDesde.MinDate = wrkFecha
        DateHasta.MinDate = wrkFecha
        wrkFecha = FacDTMem.ww00a.I00Hoy
        DateDesde.MaxDate = wrkFecha
        DateHasta.MaxDate = wrkFecha
        DateHasta.Value = wrkFecha
        wrkFecha = FacDTMem.ww01a.I01Finmes
        wrkFecha = wrkFecha.AddDays(1)
        ' The default start is the day after I01Finmes, which must lie within the range set above
        ' or the DateTimePicker rejects the value.
        DateDesde.Value = wrkFecha
        '
        Me.ShowDialog()
    End Sub
 
    Private Sub ValidarDatos()
        Me.Cursor = Cursors.WaitCursor
        TxtError = ""
        HayError = False
        '
        ww33h = New clInv33
        ww33h.I33Cia = FacDTMem.ww01a.I01Cia
        '
        If HayError = False Then
            ' Each check runs only while no earlier one has failed, so at most one error message
            ' is collected.
            ValidaAge()
        End If
        If HayError = False Then
            ValidaDiv()
        End If
        If HayError = False Then
            ValidaClt()
        End If
        If HayError = False Then
            ValidaFeh()
        End If
        '
        Me.Cursor = Cursors.Default
        If HayError Then
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
    '
    ' Validar Agencia
    '
    Private Sub ValidaAge()
        ww33h.I33Age = 0
        If TxtI33Age.Text.Length > 0 Then
            ' Relies on Visual Basic's implicit string-to-number conversion; the digit-only
            ' KeyPress handler keeps the typed text numeric.
            ww33h.I33Age = TxtI33Age.Text
        End If
        '
        If ww33h.I33Age = 0 Then
            ' A zero agency is shown as an empty box rather than as "0".
            TxtI33Age.Text = ""
        Else
        End If
    End Sub
    '
    ' Validando Division
    '
    Private Sub ValidaDiv()
        ww33h.I33Div = 0
        If TxtI33Div.Text.Length > 0 Then
            ww33h.I33Div = TxtI33Div.Text
        End If
        If ww33h.I33Div = 0 Then
            TxtI33Div.Text = ""
        Else
        End If
    End Sub
    '
    ' Validaciones del Cliente
    '
    Private Sub ValidaClt()
        ww33h.I33Clt = 0
        ww33h.C01NamL = ""
        If Not TxtI33Clt.Text = "" Then
            Dim wClt As Integer = 0
            ' TryParse also rejects digit strings too large for an Integer, such as eleven nines,
            ' which the KeyPress filter alone cannot stop.
            If Integer.TryParse(TxtI33Clt.Text, wClt) Then
                ww33h.I33Clt = wClt
            Else
                TxtError = " Numero de Cliente invalido "
                HayError = True
            End If
        End If
        ' A customer number takes precedence: the name box is cleared, so C01NamL stays empty and
        ' only the number reaches the query.
        If ww33h.I33Clt > 0 Then
            TxtCltNam.Text = ""
        End If
        If Not TxtCltNam.Text = "" Then
            TxtCltNam.Text = TxtCltNam.Text.Trim.ToUpper
            ww33h.C01NamL = TxtCltNam.Text
        End If
    End Sub
    '
    'Validando Fechas
    '
    Private Sub ValidaFeh()
        wrkFecha = Me.DateDesde.Value.Date
        ' Year-first, zero-padded text makes the string comparison below order the two dates
        ' chronologically.
        ww33h.FechaDes = String.Format("{0:yyyy-MM-dd}", wrkFecha)
        '
        wrkFecha = Me.DateHasta.Value.Date
        ww33h.FechaHas = String.Format("{0:yyyy-MM-dd}", wrkFecha)
        '
        If ww33h.FechaDes > ww33h.FechaHas Then
            TxtError = " Fecha DESDE mayor que Fecha HASTA "
            HayError = True
        End If
        '
    End Sub
    Private Sub LeeInv33()
        Me.Cursor = Cursors.WaitCursor
        '
        ww33h.Consolidado = False
        If CBConsoli.Checked Then
            ww33h.Consolidado = True
        End If
        '
        ww33h.Lee_33_Sum1()
        '
        DgInv33.AutoGenerateColumns = False
        DgInv33.DataSource = ww33h.Dt33
        If ww33h.Dt33.Rows.Count < 1 Then
            TxtError = "No hay Registros para Mostrar"
            LblCanReg.Text = "Reg.: 0"
            LblBruto.Text = ""
            LblIva.Text = ""
            LblNeto.Text = ""
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            LblCanReg.Text = "Reg.: " + CStr(ww33h.Dt33.Rows.Count)
            ' Compute returns an Object that is converted implicitly to Decimal.
            wBruB = ww33h.Dt33.Compute("Sum(I33BruBs)", "")
            wIvaB = ww33h.Dt33.Compute("Sum(I33Imv)", "")
            wNetB = ww33h.Dt33.Compute("Sum(I33Net)", "")
            wIvaD = ww33h.Dt33.Compute("Sum(I33ImvD)", "")
            wBruD = ww33h.Dt33.Compute("Sum(I33BruUs)", "")
            wNetD = ww33h.Dt33.Compute("Sum(I33NetD)", "")
            '
        End If
        ' Called in both branches, so with zero rows every amount column ends up hidden.
        Cambio_Moneda()
        '
        Me.Cursor = Cursors.Default
    End Sub
    '
    Private Sub Cambio_Moneda()
        I33BruBs.Visible = False
        I33Imv.Visible = False
        I33Net.Visible = False
        '
        I33BruUs.Visible = False
        I33ImvD.Visible = False
        I33NetD.Visible = False
        '
        If ww33h.Dt33.Rows.Count < 1 Then
            Exit Sub
        End If
        ' Unchecked shows the Bs columns and totals; checked shows the Us/D columns and totals.
        If CBMny.Checked = False Then  ' En Bolivares
            I33BruBs.Visible = True
            I33Imv.Visible = True
            I33Net.Visible = True
            LblBruto.Text = Format((wBruB), "N2")
            LblIva.Text = Format((wIvaB), "N2")
            LblNeto.Text = Format((wNetB), "N2")
        Else
            I33BruUs.Visible = True
            I33ImvD.Visible = True
            I33NetD.Visible = True
            LblBruto.Text = Format((wBruD), "N2")
            LblIva.Text = Format((wIvaD), "N2")
            LblNeto.Text = Format((wNetD), "N2")
        End If
    End Sub
    '
    Private Sub Ver_Edo_Cta()
        Dim wCC1106b As New CC1106b
        '
        Me.Visible = False
        Me.Cursor = Cursors.WaitCursor
        wCC1106b.PrgCC1106b(FacDTMem.wwD01.D01Nro, ww33h.I33Age, ww33h.I33Clt, ww33h.C01NamL, " ")
        Me.Cursor = Cursors.Default
        Me.Visible = True
    End Sub
    '
    Private Sub Ver_Facturas()
        Me.Visible = False
        Me.Cursor = Cursors.WaitCursor
        Dim wIn3306a As New In3306a
        ' Passes the customer, agency and division taken from the clicked row, plus the date range
        ' of the last validated search.
        wIn3306a.Prg_In3306a_Clt(ww33h.I33Clt, ww33h.I33Age, ww33h.I33Div, ww33h.FechaDes, ww33h.FechaHas)
        Me.Cursor = Cursors.Default
        Me.Visible = True
    End Sub
    Private Sub Ver_Productos()
        Me.Visible = False
        Me.Cursor = Cursors.WaitCursor
        Dim wIn3407c As New In3407c
        ' The zero and empty arguments are passed as fixed values; only customer, name, agency,
        ' division and dates come from the clicked row or the search.
        wIn3407c.PrgIn3407c(ww33h.I33Clt, ww33h.C01NamL, ww33h.I33Age, ww33h.I33Div, 0, "", ww33h.FechaDes, ww33h.FechaHas)
        Me.Cursor = Cursors.Default
        Me.Visible = True
    End Sub
    Private Sub BtnBuscar_Click(sender As Object, e As EventArgs) Handles BtnBuscar.Click
        ' Data is loaded only when every validation passed.
        ValidarDatos()
        If HayError Then
        Else
            LeeInv33()
        End If
    End Sub
    '
    Private Sub BtnExcel_Click(sender As Object, e As EventArgs) Handles BtnExcel.Click
        Me.Cursor = Cursors.WaitCursor
        ' The sheet title is built from the form name, I00Hoy and a fixed suffix.
        Dim wTitu As String = Me.Name + FacDTMem.ww00a.I00Hoy + "-VentasClt"
        Dim wExcel As New HsUtil.DgToExcel
        wExcel.HojaDeExcel(Conex.parSistema, DgInv33, wTitu)
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub TxtI33Clt_DoubleClick(sender As Object, e As EventArgs) Handles TxtI33Clt.DoubleClick
        Me.Cursor = Cursors.WaitCursor
        Dim wHlp As New CC0106b
        wHlp.FactCC0106b("")
        ' Nothing means the lookup closed without a selection, so nothing changes.
        If wHlp.RetornoCC0106b Is Nothing Then
            Me.Cursor = Cursors.Default
            Exit Sub
        End If
        ' The lookup can be used before any search has created ww33h.
        If ww33h Is Nothing Then
            ww33h = New clInv33
        End If
        ww33h.I33Clt = wHlp.RetornoCC0106b.C01COD
        ww33h.C01NamL = wHlp.RetornoCC0106b.C01NAML.Trim
        ' Only the text box carries the pick into the next search; ValidaClt re-reads the number
        ' and clears the name, so the looked-up name is not kept.
        TxtI33Clt.Text = CStr(ww33h.I33Clt)
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub TxtI33Div_DoubleClick(sender As Object, e As EventArgs) Handles TxtI33Div.DoubleClick
        Me.Cursor = Cursors.WaitCursor
        Dim wHlp As New DI0106a
        wHlp.ConsultaDIV01()
        If wHlp.RetornoDI0106a Is Nothing Then
            Me.Cursor = Cursors.Default
            Exit Sub
        End If
        TxtI33Div.Text = CStr(wHlp.RetornoDI0106a.D01NRO)
        Me.Cursor = Cursors.Default
    End Sub
    '
    ' Solo Numeros
    '
    Private Sub SoloNro_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles _
    TxtI33Clt.KeyPress, TxtI33Age.KeyPress, TxtI33Div.KeyPress
        Dim wKeyAscii As Short = Asc(e.KeyChar)
        ' Only digits and backspace get through; anything else, such as a minus sign, is
        ' discarded.
        If (e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c) Or wKeyAscii = Keys.Back Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    '
    Private Sub DgInv33_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DgInv33.CellClick
        ' Clicks on header cells report a row or column index of -1 and are ignored.
        If DgInv33.RowCount < 1 Then
            Exit Sub
        End If
        Dim wRow As Integer = e.RowIndex
        Dim wcol As Integer = e.ColumnIndex()
        '
        If wRow < 0 Then
            Exit Sub
        End If
        If wcol < 0 Then
            Exit Sub
        End If
        ' The column name is upper-cased so the comparison ignores the case used in the designer.
        Dim wSwc As String = DgInv33.Columns(wcol).Name.Trim.ToUpper
        If wSwc = "BTNFAC" Then
            ww33h.I33Clt = DgInv33.CurrentRow.Cells("I33CLT").Value
            Try
                ' A missing column or a value that cannot be converted, such as DBNull, falls back
                ' to 0.
                ww33h.I33Age = DgInv33.CurrentRow.Cells("I33AGE").Value
            Catch ex As Exception
                ww33h.I33Age = 0
            End Try
            Try
                ww33h.I33Div = DgInv33.CurrentRow.Cells("I33DIV").Value
            Catch ex As Exception
                ww33h.I33Div = 0
            End Try
            ' The drill-down overwrites fields in ww33h; the next search rebuilds it from the
            ' controls.
            Ver_Facturas()
            Exit Sub
        End If
        If wSwc = "BTNCXC" Then
            ww33h.I33Clt = DgInv33.CurrentRow.Cells("I33CLT").Value
            ww33h.C01NamL = DgInv33.CurrentRow.Cells("C01NamL").Value
            Ver_Edo_Cta()
            Exit Sub
        End If
        If wSwc = "BTNPRD" Then
            ww33h.I33Clt = DgInv33.CurrentRow.Cells("I33CLT").Value
            ww33h.C01NamL = DgInv33.CurrentRow.Cells("C01NamL").Value
            Try
                ww33h.I33Age = DgInv33.CurrentRow.Cells("I33AGE").Value
            Catch ex As Exception
                ww33h.I33Age = 0
            End Try
            Try
                ww33h.I33Div = DgInv33.CurrentRow.Cells("I33DIV").Value
            Catch ex As Exception
                ww33h.I33Div = 0
            End Try
            Ver_Productos()
            Exit Sub
        End If
    End Sub
    '
    Private Sub CBMny_CheckedChanged(sender As Object, e As EventArgs) Handles CBMny.CheckedChanged
        ' Before the first search ww33h is Nothing and there is no table to show.
        If ww33h Is Nothing Then
            Exit Sub
        End If
        Cambio_Moneda()
    End Sub
    '
    Private Sub CBConsoli_CheckedChanged(sender As Object, e As EventArgs) Handles CBConsoli.CheckedChanged
        ' Consolidation clears agency and division, so the validators set both to 0; either way
        ' the query reruns immediately.
        If CBConsoli.Checked Then
            TxtI33Age.Text = ""
            TxtI33Div.Text = ""
        End If
        ValidarDatos()
        If Not HayError Then
            LeeInv33()
        End If
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        ' Closing ends the ShowDialog call made in Prg_In3306.
        Close()
    End Sub

End Class
