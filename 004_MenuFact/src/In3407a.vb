' Modal window that looks up sales summarised by client for a division and a date range, lists
' them in a grid, and shows totals in either bolivar or dollar columns. PrgIn3407axx sets the
' captions and the date limits and then opens the form. The search button runs ValidarDatos, which
' builds a new clInv33 filter object and fills it step by step, stopping at the first error.
' LeeInv33 then fills the grid from that object's Dt33 table and sums the totals. The object is
' kept in ww33h and shared by the grid clicks, the lookups and the currency switch.
Option Explicit On

Imports HsUtil.DgToExcel
Imports LanmedexFact

Public Class In3407a
    ' USO: Consulta Documentos de Venta por Fechas (N Rango)
    Dim ww33h As clInv33 = Nothing
    '
    Dim PrgTitulo As String = ": Consulta VENTAS x Cliente"
    Dim TxtError As String = ""
    Dim HayError As Boolean = False
    Dim wrkFecha As Date
    '
    Dim wBruB As Decimal = 0
    Dim wIvaB As Decimal = 0
    Dim wNetB As Decimal = 0
    Dim wBruD As Decimal = 0
    Dim wIvaD As Decimal = 0
    Dim wNetD As Decimal = 0

    ''' <summary>
    ''' Both pickers get their MinDate and MaxDate before their Value, so the start values fall
    ''' inside the range. The earliest date is 30 years before I00Hoy and the latest is I00Hoy. DATE
    ''' FROM starts on the day after I01Finmes, so the end of one month opens on the first day of
    ''' the next.
    ''' </summary>
    Public Sub PrgIn3407axx()
        Text = Name + ", Operador:" + SegLanmedex.Wp03a.P03aNombre.Trim + ", Nivel:" + SegLanmedex.Wp03a.P03aNIV.ToString
        PrgTitulo = Name + PrgTitulo
        LblCia.Text = FacDTMem.ww01a.I01Nom.Trim
        TxtI33Div.Text = FacDTMem.wwD01.D01Nro
        '
        wrkFecha = FacDTMem.ww00a.I00Hoy
        wrkFecha = wrkFecha.AddYears(-30)
        DateDesde.MinDate = wrkFecha
        DateHasta.MinDate = wrkFecha
        ' wrkFecha is reloaded because the line above moved it back 30 years.
        wrkFecha = FacDTMem.ww00a.I00Hoy
        DateDesde.MaxDate = wrkFecha
        DateHasta.MaxDate = wrkFecha
        DateHasta.Value = wrkFecha
        wrkFecha = FacDTMem.ww01a.I01Finmes
        wrkFecha = wrkFecha.AddDays(1)
        DateDesde.Value = wrkFecha
        '
        ShowDialog()

    End Sub

    ''' <summary>
    ''' A fresh clInv33 is built for every search, so a client picked earlier by double-click is
    ''' dropped here. Only the code still in TxtI33Clt is carried over, by ValidaClt.
    ''' </summary>
    Private Sub ValidarDatos()
        Cursor = Cursors.WaitCursor
        TxtError = ""
        HayError = False

        ww33h = New clInv33
        ww33h.I33Cia = FacDTMem.ww01a.I01Cia

        If HayError = False Then
            ValidaDiv()
        End If
        If HayError = False Then
            ValidaClt()
        End If
        If HayError = False Then
            ValidaFeh()
        End If
        Cursor = Cursors.Default
        If HayError = True Then
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' An empty box or a zero means no division filter, and a zero is cleared from the box.
    ''' </summary>
    Private Sub ValidaDiv()
        ww33h.I33Div = 0
        If TxtI33Div.Text <> "" Then
            ww33h.I33Div = TxtI33Div.Text
        End If
        If ww33h.I33Div = 0 Then
            TxtI33Div.Text = ""
        Else
            If TxtError.Length > 0 Then
                HayError = True
                TxtI33Div.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' A client code wins over a name. When the code is above zero, the name box is emptied.
    ''' Otherwise the name is trimmed and upper-cased, so " perez " is sent as "PEREZ".
    ''' </summary>
    Private Sub ValidaClt()
        ww33h.I33Clt = 0
        ww33h.C01NamL = ""
        If TxtI33Clt.Text <> "" Then
            ww33h.I33Clt = TxtI33Clt.Text
        End If
        If ww33h.I33Clt > 0 Then
            TxtCltNam.Text = ""
        End If
        If TxtCltNam.Text <> "" Then
            TxtCltNam.Text = TxtCltNam.Text.Trim.ToUpper
            ww33h.C01NamL = TxtCltNam.Text
        End If
    End Sub

    ''' <summary>
    ''' The dates are turned into zero-padded year-month-day text, so comparing the two strings
    ''' gives the same order as the calendar.
    ''' </summary>
    Private Sub ValidaFeh()
        wrkFecha = DateDesde.Value.Date
        ww33h.FechaDes = String.Format("{0:yyyy-MM-dd}", wrkFecha)

        wrkFecha = DateHasta.Value.Date
        ww33h.FechaHas = String.Format("{0:yyyy-MM-dd}", wrkFecha)

        If ww33h.FechaDes > ww33h.FechaHas Then
            TxtError = " Fecha DESDE mayor que Fecha HASTA "
            HayError = True
        End If
    End Sub

    ''' <summary>
    ''' The totals are zeroed before the grid is bound, so an empty result shows 0.00.
    ''' AutoGenerateColumns is off, so only the columns defined on the form are shown.
    ''' </summary>
    Private Sub LeeInv33()
        Cursor = Cursors.WaitCursor

        ww33h.Lee_33_Sum1()
        '
        wBruB = 0
        wIvaB = 0
        wNetB = 0
        wBruD = 0
        wIvaD = 0
        wNetD = 0
        '
        DgInv33.AutoGenerateColumns = False
        DgInv33.DataSource = ww33h.Dt33

        If ww33h.Dt33.Rows.Count < 1 Then
            TxtError = "No hay Registros para Mostrar"
            TxtCanReg.Text = ""
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            TxtCanReg.Text = "Reg.: " + ww33h.Dt33.Rows.Count.ToString
            ' An empty filter string makes Compute sum every row in Dt33.
            wBruB = CDec(ww33h.Dt33.Compute("Sum(I33BruBs)", ""))
            wIvaB = CDec(ww33h.Dt33.Compute("Sum(I33Imv)", ""))
            wNetB = CDec(ww33h.Dt33.Compute("Sum(I33Net)", ""))
            wBruD = CDec(ww33h.Dt33.Compute("Sum(I33BruUs)", ""))
            wIvaD = CDec(ww33h.Dt33.Compute("Sum(I33ImvD)", ""))
            wNetD = CDec(ww33h.Dt33.Compute("Sum(I33NetD)", ""))
        End If

        ' Runs for both empty and filled results, so the total boxes always match the latest
        ' search.
        Cambio_Moneda()
        Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' All six amount columns are hidden first, then one set is shown. Unchecked shows the bolivar
    ''' columns and checked shows the dollar columns. The totals use "N2", which gives thousands
    ''' separators and two decimals.
    ''' </summary>
    Private Sub Cambio_Moneda()
        I33BruBs.Visible = False
        I33Imv.Visible = False
        I33Net.Visible = False
        I33BruUs.Visible = False
        I33ImvD.Visible = False
        I33NetD.Visible = False
        If CBUsd.Checked = False Then
            I33BruBs.Visible = True
            I33Imv.Visible = True
            I33Net.Visible = True
            TxtBru.Text = Format(wBruB, "N2")
            TxtIVA.Text = Format(wIvaB, "N2")
            TxtNet.Text = Format(wNetB, "N2")
        Else
            I33BruUs.Visible = True
            I33ImvD.Visible = True
            I33NetD.Visible = True
            TxtBru.Text = Format(wBruD, "N2")
            TxtIVA.Text = Format(wIvaD, "N2")
            TxtNet.Text = Format(wNetD, "N2")
        End If
    End Sub

    ''' <summary>
    ''' The form stays hidden while CC1106b runs. CC1106b gets the session's division number and the
    ''' client code and name set by the grid click.
    ''' </summary>
    Private Sub Ver_Edo_Cta()
        Dim wfrm As New CC1106b
        Visible = False

        Cursor = Cursors.WaitCursor
        wfrm.PrgCC1106b(FacDTMem.wwD01.D01Nro, ww33h.I33Age, ww33h.I33Clt, ww33h.C01NamL, " ")

        Cursor = Cursors.Default
        Visible = True

    End Sub

    ''' <summary>
    ''' Clears the client code in both the text box and the filter object, so the next search is not
    ''' limited to the clicked client.
    ''' </summary>
    Private Sub VerIn3407b()
        Dim wfrm As New In3407b

        Visible = False
        Cursor = Cursors.WaitCursor

        TxtI33Clt.Text = ""
        ww33h.I33Clt = 0
        '
        Cursor = Cursors.Default
        Visible = True
    End Sub

    Private Sub BtnBuscar_Click(sender As Object, e As EventArgs) Handles BtnBuscar.Click
        ValidarDatos()
        If HayError = False Then
            LeeInv33()
        End If
    End Sub

    Private Sub BtnExcel_Click(sender As Object, e As EventArgs) Handles BtnExcel.Click
        Cursor = Cursors.WaitCursor
        '
        Dim wNomExc As String = Name + FacDTMem.ww00a.I00Hoy + "-VentasClt"
        Dim WExcel1 As New HsUtil.DgToExcel
        HsUtil.DgToExcel.HojaDeExcel(Conex.parSistema, DgInv33, wNomExc)
        '
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' A cancelled lookup returns Nothing and leaves the fields as they were. ww33h is created here
    ''' when needed so the assignments below don't fail before the first search.
    ''' </summary>
    Private Sub TxtI33Clt_DoubleClick(sender As Object, e As EventArgs) Handles TxtI33Clt.DoubleClick
        Cursor = Cursors.WaitCursor

        Dim wfrm As New CC0106b
        wFrm.FactCC0106b("")
        '
        If wfrm.RetornoCC0106b Is Nothing Then
            Cursor = Cursors.Default
            Exit Sub
        End If
        If ww33h Is Nothing Then ww33h = New clInv33
        ww33h.I33Clt = wfrm.RetornoCC0106b.C01COD
        ww33h.C01NamL = wfrm.RetornoCC0106b.C01NAML.Trim
        TxtI33Clt.Text = ww33h.I33Clt

        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Only the text box is filled; the division is read from it by ValidaDiv on the next search.
    ''' </summary>
    Private Sub TxtI33Div_DoubleClick(sender As Object, e As EventArgs) Handles TxtI33Div.DoubleClick
        Cursor = Cursors.WaitCursor

        Dim wfrm As New DI0106a
        wFrm.ConsultaDIV01()
        '
        If wfrm.RetornoDI0106a Is Nothing Then
            Cursor = Cursors.Default
            Exit Sub
        End If
        TxtI33Div.Text = wfrm.RetornoDI0106a.D01NRO

        Cursor = Cursors.Default
    End Sub

    Private Sub SoloNro_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtI33Div.KeyPress, TxtI33Clt.KeyPress
        Dim pKey = e.KeyChar
        ' Only the digits 0 to 9 and Backspace are accepted from the keyboard.
        If (pKey >= "0"c AndAlso pKey <= "9"c) Or pKey = Chr(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The client code is cleared first, so a click on any other column leaves no client selected.
    ''' A header click, with RowIndex -1, is ignored.
    ''' </summary>
    Private Sub DgInv33_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgInv33.CellClick
        If ww33h Is Nothing Then Exit Sub
        ww33h.I33Clt = 0
        If DgInv33.RowCount < 1 OrElse e.RowIndex < 0 Then
            Exit Sub
        End If
        Dim wCol As Integer = e.ColumnIndex
        If Not e.ColumnIndex >= 0 Then
            Exit Sub
        End If

        Dim wColNam As String = DgInv33.Columns(wCol).Name.Trim.ToUpper
        ' Column names are compared trimmed and upper-case, so the case used in the designer does
        ' not matter.
        If wColNam = "BTNPRD" Then
            ww33h.I33Clt = DgInv33.CurrentRow.Cells("I33CLT").Value
            ww33h.I33Div = DgInv33.CurrentRow.Cells("I33DIV").Value
            VerIn3407b()
            Exit Sub
        End If

        If wColNam = "BTNCXC" Then
            ww33h.I33Clt = DgInv33.CurrentRow.Cells("I33CLT").Value
            ww33h.C01NamL = DgInv33.CurrentRow.Cells("C01NamL").Value
            Ver_Edo_Cta()
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Before the first search there are no totals to show, so the switch does nothing then.
    ''' </summary>
    Private Sub CBUsd_CheckStateChanged(sender As Object, e As EventArgs) Handles CBUsd.CheckStateChanged
        If ww33h Is Nothing Then Exit Sub
        Cambio_Moneda()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Close()
    End Sub

End Class
