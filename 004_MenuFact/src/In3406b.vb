' A Windows form that lists sales movements for the current company, filtered by agency, division,
' line, TxtCodFab code, product, supplier, client and date range, with quantity and amount totals.
' PrgIn3406b takes the caller's filters, fills in default dates, runs one search and then opens
' the form modally. The Buscar button runs the same search again. ValidarDatos copies each filter
' box into the Sav fields, and LeeInv34 hands them to a clInv34 reader whose Dt34 table feeds both
' the grid and Mostrar_Columnas. Clicking a grid cell either copies its value into a filter box or
' opens In3407c for that row.
Imports HsUtil
Imports SaguFact
Imports System.Data.SqlClient
Public Class In3406b
    ''' <summary>
    ''' Stays Nothing until the first LeeInv34, which is why CbUsd_CheckedChanged checks it first.
    ''' </summary>
    Private ww34m As clInv34 = Nothing
    Dim PrgTitulo As String = ": Consulta VENTA de Productos"
    Dim TxtError As String = ""
    Dim HayError As Boolean = False
    ''' <summary>
    ''' The current search filter, filled by the Valida methods; the two dates are kept as
    ''' yyyy-MM-dd strings.
    ''' </summary>
    Dim SavCia As Integer = 0
    Dim SavAge As Integer = 0
    Dim SavDiv As Integer = 0
    Dim SavLin As Integer = 0
    Dim SavFab As String = ""
    Dim SavPrd As Integer = 0
    Dim SavPrv As Integer = 0
    Dim SavClt As Integer = 0
    Dim SavDes As String = ""
    Dim SavHas As String = ""
    Dim wrkFecha As Date
    Dim wMny As String
    Dim wCan As Integer
    Dim wBru As Decimal
    Dim wIva As Decimal
    Dim wNet As Decimal
    Dim tInv21f As String = "INV21FAB "
    Dim tInv34m As String = "INV34MOV "
    '_=========================================================================================[Procedimiento PRINCIPAL]
    Public Sub PrgIn3406b(ByVal pAge As Integer, ByVal pDiv As Integer, ByVal pPrd As Integer, ByVal pPrv As Integer, ByVal pDes As String, ByVal pHas As String)
        If Conex.parCualMotor = 3 Then
            tInv21f = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv21f
            tInv34m = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv34m
        End If
        Me.Text = Me.Name & ", Operador:" & SegSagu.Wp03a.P03aNombre.Trim & ", Nivel:" & CStr(SegSagu.Wp03a.P03aNIV)
        PrgTitulo = Me.Name & PrgTitulo

        SavCia = FacDTMem.ww01a.I01Cia
        SavAge = pAge
        SavDiv = pDiv
        SavPrd = pPrd
        SavPrv = pPrv
        SavLin = 0
        SavFab = ""
        SavDes = pDes
        SavHas = pHas

        LblCia.Text = FacDTMem.ww01a.I01Nom.Trim

        TxtI34Age.Text = CStr(SavAge)
        TxtI34Div.Text = CStr(SavDiv)

        '-----[dtpFecha]
        If SavHas.Length = 10 Then
            wrkFecha = CDate(SavHas)
        Else
            wrkFecha = CDate(FacDTMem.ww00a.I00Hoy)
        End If
        DateHasta.Value = wrkFecha
        ' Formatting as yyyy-MM-dd makes string order match date order, which ValidaFeh relies on.
        SavHas = String.Format("{0:yyyy-MM-dd}", wrkFecha)
        '-----[dtpFecha]
        If SavDes.Length = 10 Then
            wrkFecha = CDate(SavDes)
        Else
            ' Here wrkFecha still holds the end date, so the default start is the first of that
            ' month: on day 17, Dwk becomes -16 and AddDays(-16) gives day 1. Day 1 is left
            ' unchanged.
            Dim Dwk = wrkFecha.Day
            If Dwk > 1 Then
                Dwk = (Dwk - 1) * -1
                wrkFecha = wrkFecha.AddDays(Dwk)
            End If
        End If
        DateDesde.Value = wrkFecha
        SavDes = String.Format("{0:yyyy-MM-dd}", wrkFecha)
        '_________________________________________________________________________
        ValidarDatos()
        ShowDialog()
    End Sub
    '_=========================================================================================[Buscar Datos]
    Private Sub ValidarDatos()
        Me.Cursor = Cursors.WaitCursor
        Me.Refresh()
        HayError = False
        ' Each check runs only if none before it failed. Of these checks, only ValidaFeh sets
        ' HayError, so only a start date after the end date skips LeeInv34.
        If Not HayError Then ValidaAge()
        If Not HayError Then ValidaDiv()
        If Not HayError Then ValidaLin()
        If Not HayError Then ValidaPrd()
        If Not HayError Then ValidaClt()
        If Not HayError Then ValidaFeh()

        If Not HayError Then LeeInv34()
        ' The product and supplier passed in are applied once; later searches read the boxes.
        SavPrd = 0
        SavPrv = 0

        Me.Cursor = Cursors.Default
        If HayError Then MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
    Private Sub ValidaAge()
        ' Non-numeric text and zero both leave 0 and an empty box.
        SavAge = 0
        If IsNumeric(TxtI34Age.Text) Then SavAge = CInt(TxtI34Age.Text)
        If SavAge = 0 Then TxtI34Age.Text = ""
    End Sub
    Private Sub ValidaDiv()
        SavDiv = 0
        If IsNumeric(TxtI34Div.Text) Then SavDiv = CInt(TxtI34Div.Text)
        If SavDiv = 0 Then TxtI34Div.Text = ""
    End Sub
    Private Sub ValidaLin()
        SavLin = 0
        If IsNumeric(TxtCodLin.Text) Then SavLin = CInt(TxtCodLin.Text)
        If SavLin = 0 Then TxtCodLin.Text = ""
    End Sub
    Private Sub ValidaPrd()
        ' A TxtCodFab code takes precedence: the product and supplier boxes are cleared and both
        ' values are zeroed.
        SavFab = TxtCodFab.Text.Trim.ToUpper
        If SavFab.Length > 0 Then
            TxtCodPrd.Text = ""
            TxtCodPrv.Text = ""
            SavPrd = 0
            SavPrv = 0
        Else
            ' Values passed to PrgIn3406b are nonzero only on the first run, because ValidarDatos
            ' zeroes them afterwards. They are written into the boxes first, and then both values
            ' are read back from the boxes.
            If SavPrd > 0 Then TxtCodPrd.Text = CStr(SavPrd)
            If SavPrv > 0 Then TxtCodPrv.Text = CStr(SavPrv)
            SavPrd = 0
            SavPrv = 0
            If IsNumeric(TxtCodPrd.Text) Then SavPrd = CInt(TxtCodPrd.Text)
            If IsNumeric(TxtCodPrv.Text) Then SavPrv = CInt(TxtCodPrv.Text)
        End If
    End Sub
    Private Sub ValidaClt()
        SavClt = 0
        If IsNumeric(TxtCodClt.Text) Then SavClt = CInt(TxtCodClt.Text)
        If SavClt = 0 Then TxtCodClt.Text = ""
    End Sub
    Private Sub ValidaFeh()
        wrkFecha = DateDesde.Value.Date
        SavDes = String.Format("{0:yyyy-MM-dd}", wrkFecha)
        wrkFecha = DateHasta.Value.Date
        SavHas = String.Format("{0:yyyy-MM-dd}", wrkFecha)
        ' This is an ordinal string comparison of yyyy-MM-dd text, so it orders by date; equal
        ' dates pass.
        If SavDes > SavHas Then
            TxtError = " Fecha DESDE mayor que Fecha HASTA "
            HayError = True
        End If
    End Sub
    Private Sub LeeInv34()
        '_[dt21_Reg]
        ww34m = New clInv34
        ww34m.I34Cia = SavCia
        ww34m.I34Clt = SavClt
        ww34m.I34Age = SavAge
        ww34m.I34Div = SavDiv
        ww34m.I34Cod = SavPrd
        ww34m.I34Prv = SavPrv
        ww34m.I34Fab = SavFab.Trim
        ww34m.I34Lin = SavLin
        ww34m.FechaDes = SavDes
        ww34m.FechaHas = SavHas

        ww34m.Lee_Reg()

        ' With AutoGenerateColumns off, only the columns defined on the grid are shown, even if
        ' Dt34 carries more.
        DGInv34.AutoGenerateColumns = False
        DGInv34.DataSource = ww34m.Dt34

        TxtCanReg.Text = "Reg.: " & CStr(ww34m.Dt34.Rows.Count)
        Mostrar_Columnas()
    End Sub
    Private Sub Mostrar_Columnas()
        ' Totals and labels are cleared first, so an empty result shows blank labels; the early
        ' exit below avoids calling Compute with no rows.
        wCan = 0
        wBru = 0D
        wBru = 0D
        wNet = 0D
        LblCan.Text = ""
        LblBru.Text = ""
        LblIva.Text = ""
        LblNet.Text = ""
        If ww34m.Dt34.Rows.Count < 1 Then Exit Sub

        ' An empty filter string makes Compute sum every row of Dt34.
        wCan = CInt(ww34m.Dt34.Compute("Sum(I34Can)", ""))
        ' The checkbox chooses which amount columns are summed and which grid columns are visible,
        ' and it sets the label prefix. For example, a gross total of 1234.5 shows as "Bs:
        ' 1,234.50" in a culture using comma grouping.
        If CbUsd.Checked = True Then
            wMny = "Us: "
            wBru = CDec(ww34m.Dt34.Compute("Sum(I34SubD)", ""))
            wIva = CDec(ww34m.Dt34.Compute("Sum(I34ImvD)", ""))
            wNet = CDec(ww34m.Dt34.Compute("Sum(I34NetD)", ""))
            I34Sub.Visible = False
            I34Net.Visible = False
            I34SubD.Visible = True
            I34NetD.Visible = True
        Else
            wMny = "Bs: "
            wBru = CDec(ww34m.Dt34.Compute("Sum(I34Sub)", ""))
            wIva = CDec(ww34m.Dt34.Compute("Sum(I34Imv)", ""))
            wNet = CDec(ww34m.Dt34.Compute("Sum(I34Net)", ""))
            I34Sub.Visible = True
            I34Net.Visible = True
            I34SubD.Visible = False
            I34NetD.Visible = False
        End If

        LblCan.Text = CStr(wCan)
        LblBru.Text = wMny & Format(wBru, "N2")
        LblIva.Text = wMny & Format(wIva, "N2")
        LblNet.Text = wMny & Format(wNet, "N2")
    End Sub
    Private Sub VerIn3407c(pClt, PAge, pDiv, pLin, pFab, pDes, pHas)
        ' Line and TxtCodFab code are reset whatever the row held, so In3407c is filtered only by
        ' client, agency, division and dates.
        pLin = 0
        pFab = ""

        ' This form is hidden while PrgIn3407c runs and is shown again when that call returns.
        Me.Visible = False
        Dim f As New In3407c
        Me.Cursor = Cursors.WaitCursor
        f.PrgIn3407c(CInt(pClt), " ", CInt(PAge), CInt(pDiv), CInt(pLin), CStr(pFab), CStr(pDes), CStr(pHas))
        Me.Cursor = Cursors.Default
        Me.Visible = True
    End Sub
    '=========================================================================================[Botonera]
    Private Sub BtnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscar.Click
        ValidarDatos()
    End Sub
    Private Sub BtnExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExcel.Click
        Me.Cursor = Cursors.WaitCursor
        Dim wNomPrg As String = Me.Name & "-Ventas"
        Dim wExcel As New DgToExcel
        DgToExcel.HojaDeExcel(Conex.parSistema, Me.DGInv34, wNomPrg)

        Me.Cursor = Cursors.Default
    End Sub
    Private Sub SoloNro_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtI34Age.KeyPress, TxtI34Div.KeyPress, TxtCodPrd.KeyPress, TxtCodPrv.KeyPress, TxtCodClt.KeyPress, TxtCodLin.KeyPress
        Dim Tecla As Char = e.KeyChar
        ' Only digits and Backspace are accepted; setting Handled to True discards any other typed
        ' character.
        If (Tecla >= "0"c AndAlso Tecla <= "9"c) Or Tecla = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub CbUsd_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CbUsd.CheckedChanged
        ' Toggling before the first search does nothing. After a search, totals and columns are
        ' recomputed from the loaded table without querying again.
        If ww34m Is Nothing Then Exit Sub
        If ww34m.Dt34 Is Nothing Then Exit Sub
        Mostrar_Columnas()
    End Sub

    Private Sub BtnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
    Private Sub DGInv34_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGInv34.CellClick
        If DGInv34.RowCount < 1 Then Exit Sub
        Dim Wx As Integer = e.ColumnIndex
        ' Clicks on the row header give column index -1.
        If Wx < 0 Then Exit Sub
        ' A click on a column header gives row index -1.
        If e.RowIndex < 0 Then Exit Sub

        Dim wCol As String
        wCol = DGInv34.Columns(Wx).Name.Trim.ToUpper

        '_____________________[Llamada ver Ventas]
        If wCol = "BTNVER" Then
            Dim pClt As Integer
            Dim pAge As Integer
            Dim pDiv As Integer
            Dim pLin As Integer
            Dim pFab As String
            pClt = CInt(DGInv34.CurrentRow.Cells("I34CLT").Value)
            pAge = CInt(DGInv34.CurrentRow.Cells("I34AGE").Value)
            pDiv = CInt(DGInv34.CurrentRow.Cells("I34DIV").Value)
            pLin = CInt(DGInv34.CurrentRow.Cells("I21Lin").Value)
            pFab = CStr(DGInv34.CurrentRow.Cells("I21FAB").Value)
            VerIn3407c(pClt, pAge, pDiv, pLin, pFab, SavDes, SavHas)
            Exit Sub
        End If
        ' A click on a line, TxtCodFab or client cell only copies that value into its filter box.
        ' The filter takes effect on the next Buscar, and a TxtCodFab value then clears the
        ' product and supplier boxes.
        If wCol = "I21LIN" Then TxtCodLin.Text = CStr(DGInv34.CurrentRow.Cells("I21Lin").Value)
        If wCol = "I21FAB" Then TxtCodFab.Text = CStr(DGInv34.CurrentRow.Cells("I21FAB").Value)
        If wCol = "I34CLT" Then TxtCodClt.Text = CStr(DGInv34.CurrentRow.Cells("I34CLT").Value)

    End Sub
End Class
