' Summarizes inventory movements by agency and product type over a date range. For each group it
' adds up gross sales and cost in two currency columns (shown as B: and $:), counts distinct
' invoices and clients, and joins a stock value taken from the stock and product tables.
' FactIn3406r checks the operator's level, qualifies table names, sets default period dates and
' shows the form modally. The search button and the currency checkbox both run ValidarDatos, which
' validates the filters and then calls UbicaInv34 to query and total; EditaDT derives the per-row
' ratios and binds the grid. A grid button opens a client detail form, and Print copies the rows
' into a typed dataset for a Crystal report.
Imports HsUtil
Imports SaguFact
Public Class In3406r
    Private PrgTitulo As String = "Resumen Analisis Situacional"
    Private FechaHoy As Date
    Private DTw As DataTable = Nothing
    Private SavCia, SavAge, SavTip As Integer
    Private FechaInicioContable As Date
    Private FechaFinalContable As Date
    Private SavFehPrc, SavFehDes, SavFehHas As String
    Private HayError As Boolean = False
    Private YaInicio As Boolean = False
    Private TxtError As String
    Private StrLibre As String
    Private TotBruBs, TotCosBs, TotExiBs As Decimal
    Private TotBruUs, TotCosUs, TotExiUs As Decimal
    Private TotFac, TotClt As Decimal
    ''' <summary>
    ''' Each table name ends in a space because the query puts it directly before an alias such as
    ''' "b on"; Pon_Libreria may add a library prefix.
    ''' </summary>
    Private tInv02a As String = "INV02AGE "
    Private tInv10t As String = "INV10TIP "
    Private tInv21f As String = "INV21Fab "
    Private tInv22e As String = "INV22Exi "
    Private tInv34m As String = "INV34MOV "
    '
    Public Sub FactIn3406r()
        Me.Text = Me.Text + ", Operador: " + SegSagu.Wp03a.P03aNombre.Trim + ", Nivel:" & SegSagu.Wp03a.P03aNIV
        PrgTitulo = Me.Name & PrgTitulo
        ' Operators above level 2 are refused, and the form closes before any data is loaded.
        If SegSagu.Wp03a.P03aNIV > 2 Then
            TxtError = "Su nivel de Seguridad, no le permite acceso a este Modulo."
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.Close()
            Exit Sub
        End If
        ' This must run before any query, since UbicaInv34 builds its SQL from the table-name
        ' fields.
        Pon_Libreria()
        SavCia = FacDTMem.ww01a.I01Cia
        LblCiaNam.Text = FacDTMem.ww01a.I01Nom
        FechaHoy = FacDTMem.ww00a.I00Hoy
        LblFecha.Text = String.Format("{0:dd-MMM-yyyy}", FechaHoy)
        Arma_Fecha()
        ' This blocks until the form closes; from here on, all work happens in event handlers.
        Me.ShowDialog()
    End Sub
    '
    Private Sub Pon_Libreria()
        ' For motor 3 each name is qualified with the library from P01LInvD, giving "LIB.INV02AGE
        ' ". A second call would add the prefix twice.
        If Conex.parCualMotor = 3 Then
            tInv02a = SegSagu.Wp01a.P01LInvD.Trim + "." + tInv02a
            tInv10t = SegSagu.Wp01a.P01LInvD.Trim + "." + tInv10t
            tInv21f = SegSagu.Wp01a.P01LInvD.Trim + "." + tInv21f
            tInv22e = SegSagu.Wp01a.P01LInvD.Trim + "." + tInv22e
            tInv34m = SegSagu.Wp01a.P01LInvD.Trim + "." + tInv34m
        End If
    End Sub
    '
    Private Sub Arma_Fecha()
        ' The start is day 1 of month I01Pmm in the current year, and the end is the last day of
        ' the previous month. Example: in March of year Y with I01Pmm = 5, the start is 1 May Y
        ' and the end is the last day of February Y. Because the end is before the start, the
        ' start moves back to 1 May Y-1.
        FechaInicioContable = DateSerial(Now.Year, FacDTMem.ww01a.I01Pmm, 1)
        FechaFinalContable = DateSerial(Now.Year, Now.Month, 1).AddDays(-1)
        ' Caso Contable raro, que estamos en enero, pero el Periodo está en mayo.
        If FechaFinalContable < FechaInicioContable Then FechaInicioContable = FechaInicioContable.AddYears(-1)
        '
        DateDesde.Value = FechaInicioContable
        DateHasta.Value = FechaFinalContable
    End Sub
    '
    Private Sub ValidarDatos()
        ' Each step runs only if no earlier step set HayError; only ValidaFeh can set it. YaInicio
        ' lets later checkbox changes re-run the query.
        Me.Cursor = Cursors.WaitCursor
        HayError = False
        YaInicio = True
        If Not HayError Then
            ValidaAge()
        End If
        If Not HayError Then
            ValidaTip()
        End If
        If Not HayError Then
            ValidaFeh()
        End If
        If Not HayError Then
            UbicaInv34()
        End If
        Me.Cursor = Cursors.Default
    End Sub
    '
    Private Sub ValidaAge()
        SavAge = 0
        ' Empty or unparseable text leaves 0, which means no agency filter. The box is cleared so
        ' that it matches.
        If TxtAge.Text.Length > 0 Then Integer.TryParse(TxtAge.Text, SavAge)
        If SavAge = 0 Then TxtAge.Text = ""
    End Sub
    '
    Private Sub ValidaTip()
        SavTip = 0
        If TxtTip.Text.Length > 0 Then Integer.TryParse(TxtTip.Text, SavTip)
        If SavTip = 0 Then TxtTip.Text = ""
    End Sub
    '
    Private Sub ValidaFeh()
        ' The yyyy-MM-dd format makes string order match date order, and the same strings are used
        ' in the SQL BETWEEN.
        SavFehDes = Me.DateDesde.Value.ToString("yyyy-MM-dd")
        SavFehHas = Me.DateHasta.Value.ToString("yyyy-MM-dd")
        If SavFehDes > SavFehHas Then
            TxtError = "Fecha DESDE no puede ser mayor a Fecha HASTA"
            HayError = True
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            DateDesde.Focus()
        End If
    End Sub
    '
    Private Sub UbicaInv34()
        '
        Dim CadenaCriterio As String = ""
        Dim CadenaCriterioTipo As String = ""
        ' Agency 0 means all agencies. Type 0 means every type below 90.
        If SavAge > 0 Then CadenaCriterio = " and I34AGE = " & SavAge
        If SavTip = 0 Then
            CadenaCriterioTipo = " and I34TIP < 90 "
        Else
            CadenaCriterioTipo = " and I34TIP = " & SavTip
        End If
        ' The subquery values stock per company, agency and type as five stock quantities times
        ' unit cost in each currency, for products with I21SOR = 0. The right join keeps movements
        ' that have no stock row. Stock is one value per group, so max() takes it once instead of
        ' adding it for every movement row. Gross sales is I34Bru plus two more columns. FactorVta
        ' and FactorClt start at 0.0 and are filled in by EditaDT.
        StrLibre = "Select I34Cia, I34AGE, I34Tip, I02NAM, I10NAM, sum(I34Can) As I34Can, 
                    sum(I34Bru+I34DC1+I34DC2) As I34BruBs, sum(I34COT) As I34CosBs,
                    sum(i34BruD+I34DC1D+I34DC2D) As I34BruUs, sum(I34COtD) As I34CosUs,
                    max(I22ExiBs) As I22ExiBs, max(I22ExiUs) As I22ExiUs, 
                    count(distinct I34AUT ) As CanFac, count(distinct I34CLT ) As CanClt, 0.0 as FactorVta, 0.0 as FactorClt  
                    FROM(Select I22CIA, I22age, I22TIP,
                    sum((I22Ex1+I22Ex2+I22Ex3+I22Ex7+I22Ex9) * I21COP) As I22ExiBs, 
                    sum((I22Ex1+I22Ex2+i22ex3+i22ex7+i22ex9) * I21COPd) As I22ExiUs 
                    From " & tInv22e & " 
                    Join " & tInv21f & "on I21CIA = I22CIA And I21TIP = I22TIP And I21COD = I22COD And I21PRV = I22PRV
                    Where I21SOR = 0 Group By I22CIA, i22age, I22TIP) a  
                    Right Join " & tInv34m & "b on b.i34cia = a.i22cia And b.i34age = a.i22age And b.i34Tip = a.I22TIP  
                    Left Join " & tInv02a & "c on c.I02CIA = b.I34CIA And c.I02AGE = b.I34AGE 
                    Left Join " & tInv10t & "d on d.I10TIP = b.I34TIP 
                    Where I34CIA = " & SavCia & CadenaCriterio & CadenaCriterioTipo & " and I34FEH between '" & SavFehDes & "' And '" & SavFehHas & "'   
                    Group by I34Cia, I34AGE, I34Tip, I02NAM, I10NAM 
                    Order by I34Cia, I34AGE, I34Tip "
        DTw = Conex.LeerLibre(StrLibre)
        '
        TotBruBs = 0.0
        TotCosBs = 0.0
        TotExiBs = 0.0
        TotBruUs = 0.0
        TotCosUs = 0.0
        TotExiUs = 0.0
        TotFac = 0.0
        TotClt = 0.0
        ' A movement with no stock row in its agency and type has no stock value: it counts as 0.
        For Each row As DataRow In DTw.Rows
            If IsDBNull(row("I22ExiBs")) Then row("I22ExiBs") = 0
            If IsDBNull(row("I22ExiUs")) Then row("I22ExiUs") = 0
        Next
        ' Compute over an empty table returns DBNull, which cannot go into a Decimal, so it runs
        ' only when there are rows.
        If DTw.Rows.Count > 0 Then
            TotBruBs = DTw.Compute("Sum(I34BruBs)", "")
            TotCosBs = DTw.Compute("Sum(I34CosBs)", "")
            TotExiBs = DTw.Compute("Sum(I22ExiBs)", "")
            TotBruUs = DTw.Compute("Sum(I34BruUs)", "")
            TotCosUs = DTw.Compute("Sum(I34CosUs)", "")
            TotExiUs = DTw.Compute("Sum(I22ExiUs)", "")
            TotFac = DTw.Compute("Sum(CanFac)", "")
            TotClt = DTw.Compute("Sum(CanClt)", "")
        End If
        '
        EditaDT()
        '
    End Sub
    '
    Private Sub EditaDT()
        ' All six amount columns are hidden, then the three for the chosen currency are shown,
        ' with the matching label prefix.
        I34BruBs.Visible = False
        I34CosBs.Visible = False
        I22ExiBs.Visible = False
        I34BruUs.Visible = False
        I34CosUs.Visible = False
        I22ExiUs.Visible = False
        If CBUsd.Checked = False Then
            I34BruBs.Visible = True
            I34CosBs.Visible = True
            I22ExiBs.Visible = True
            LblTotBru.Text = "B: " & Format(TotBruBs, "N2")
            LblTotCos.Text = "B: " & Format(TotCosBs, "N2")
            LblTotExi.Text = "B: " & Format(TotExiBs, "N2")
        Else
            I34BruUs.Visible = True
            I34CosUs.Visible = True
            I22ExiUs.Visible = True
            LblTotBru.Text = "$: " & Format(TotBruUs, "N2")
            LblTotCos.Text = "$: " & Format(TotCosUs, "N2")
            LblTotExi.Text = "$: " & Format(TotExiUs, "N2")
        End If
        LblTotFac.Text = Format(TotFac, "N0")
        LblTotClt.Text = Format(TotClt, "N0")
        ' Campos Calculados
        For Each row As DataRow In DTw.Rows
            ' Null sums become 0 so that the arithmetic below works.
            If IsDBNull(row("I34BruBs")) Then row("I34BruBs") = 0
            If IsDBNull(row("I34CosBs")) Then row("I34CosBs") = 0
            If IsDBNull(row("I22ExiBs")) Then row("I22ExiBs") = 0
            ' Agency 3 with name "CENTRO" becomes "03-CEN". A code of three or more digits keeps
            ' only its last two digits.
            row("I02NAM") = Strings.Right("0" & row("I34AGE"), 2) & "-" & Strings.Left(CStr(row("I02NAM")), 3)
            row("I10NAM") = Strings.Right("0" & row("I34TIP"), 2) & "-" & Strings.Left(CStr(row("I10NAM")), 3)
            Dim BruVta, VtaCos As Decimal
            If CBUsd.Checked = False Then
                BruVta = row("I34BruBs")
                VtaCos = row("I34CosBs")
            Else
                BruVta = row("I34BruUs")
                VtaCos = row("I34CosUs")
            End If
            Dim FactorC As Decimal = 0.0
            ' FactorVta is gross divided by the negated cost: gross 1500 and cost -1000 give 1.5,
            ' and a positive cost gives a negative factor. It stays 0 if either value is zero.
            If BruVta <> 0 And VtaCos <> 0 Then
                FactorC = BruVta / (VtaCos * -1)
            End If
            row("FactorVta") = FactorC
            Dim CantClientes As Decimal
            CantClientes = row("CanClt")
            ' FactorClt is invoices per client: 30 invoices from 12 clients gives 2.5. With zero
            ' clients it keeps the query's 0.0.
            If CantClientes <> 0 Then
                row("FactorClt") = row("CanFac") / CantClientes
            End If
        Next
        ' The edits are marked as unchanged. The grid shows only its designer columns because
        ' AutoGenerateColumns is off.
        DTw.AcceptChanges()
        '
        ' ------------------------------------------------------------------
        ' Actualiza Grid...
        DgInv34.AutoGenerateColumns = False
        DgInv34.DataSource = DTw
        '
    End Sub
    '
    Private Sub Ver_Detalle(pAge As Integer, pTip As Integer)
        ' This form is hidden while the detail form runs and shown again when the call returns.
        ' The call passes 0, the agency, the type and the date strings from the last validation.
        Me.Visible = False
        Me.Cursor = Cursors.WaitCursor
        Dim f3306a As New In3306a
        f3306a.Prg_In3306a_Clt(0, pAge, pTip, SavFehDes, SavFehHas)
        '
        Me.Cursor = Cursors.Default
        Me.Visible = True
    End Sub
    '
    Private Sub BtnBuscar_Click(sender As Object, e As EventArgs) Handles BtnBuscar.Click
        ValidarDatos()
    End Sub
    '
    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
    '
    Private Sub SoloNumeros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtAge.KeyPress, TxtTip.KeyPress
        ' Only digits and backspace get through.
        If (e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c) Or e.KeyChar = ControlChars.Back Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    '
    Private Sub CBUsd_CheckedChanged(sender As Object, e As EventArgs) Handles CBUsd.CheckedChanged
        ' Before the first search this does nothing. After it, the whole search re-runs with the
        ' current filters to switch currency.
        If YaInicio = False Then Exit Sub
        ValidarDatos()
        '
    End Sub
    '
    Private Sub DGInv34_CellClick(sender As Object,
                                e As DataGridViewCellEventArgs) Handles DgInv34.CellClick
        ' Clicks on the header row (index -1) and the row-header column are ignored. Only the
        ' BTNVER column acts, reading agency and type from the current row's bound item.
        If DgInv34.Rows.Count < 1 Then Exit Sub
        If e.RowIndex < 0 Then Exit Sub
        Dim iCol As Integer = e.ColumnIndex
        If iCol < 0 Then Exit Sub
        Dim iName As String = DgInv34.Columns(iCol).Name.Trim.ToUpper
        '
        If iName = "BTNVER" Then
            Ver_Detalle(DgInv34.CurrentRow.DataBoundItem("I34AGE"), DgInv34.CurrentRow.DataBoundItem("I34TIP"))
        Else
            Exit Sub
        End If
    End Sub
    '
    Private Sub BtnPrint_Click(sender As Object, e As EventArgs) Handles BtnPrint.Click
        Dim TheDs As New dsIN3406cAnalisisSituacional
        Dim TextoObjeto As CrystalDecisions.CrystalReports.Engine.TextObject
        ' Nothing is printed until a search has loaded DTw.
        If DTw Is Nothing Then Exit Sub
        '
        Dim f2 As New OpcionesImpresion
        ' If the options dialog is cancelled, it is disposed and nothing is printed.
        If f2.ShowDialog = DialogResult.Cancel Then
            f2.Dispose()
            Exit Sub
        End If
        '
        Me.Cursor = Cursors.WaitCursor
        Dim rpt As New IN3406cAnalisisSituacional
        '
        Try
            'Encabezado de Reporte: Compania
            TextoObjeto = rpt.Section2.ReportObjects("txCompania")
            TextoObjeto.Text = LblCiaNam.Text.Trim
            '
            Dim dr As DataRow
            ' The report gets the Bs amount columns whatever the CBUsd setting.
            For Each Ft1 As DataRow In DTw.Rows
                dr = TheDs.Tables(0).Rows.Add()
                dr("I02NAM") = Ft1("I02NAM")
                dr("I10NAM") = Ft1("I10NAM")
                dr("VentasAcum") = Ft1("I34BruBs")
                dr("CostoAcum") = Ft1("I34CosBs")
                dr("ValorInv") = Ft1("I22ExiBs")
                dr("CantFactEmi") = Ft1("CanFac")
                dr("CanTClt") = Ft1("CanClt")
                dr("FactorVentas") = Ft1("FactorVta")
                dr("FactorCliente") = Ft1("FactorClt")
            Next
            '
            rpt.SetDataSource(TheDs)
            Me.Cursor = Cursors.Arrow
            '
            If f2.OpcionesImpresion.PorImpresora Then
                rpt.PrintOptions.PrinterName = f2.OpcionesImpresion.PrinterSetting.PrinterName
                rpt.PrintToPrinter(1, False, 0, 0)
            Else
                Dim f4 As New ImpresionPantalla
                f4.CRViewer.ReportSource = rpt
                f4.ShowDialog()
                f4.Dispose()
                f4 = Nothing
            End If
        Catch ex As Exception
            ' The error is rethrown, and Finally still disposes the dialog and the report and
            ' restores the cursor.
            Throw ex
        Finally
            f2.Dispose()
            rpt.Dispose()
            Me.Cursor = Cursors.Arrow
        End Try
    End Sub
    '
End Class
