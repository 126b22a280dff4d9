''' <summary>
''' A search form for internal product movements. One of two entry routines fills the filter boxes
''' and saved product keys. A shared routine then sets the caption, company label and default date
''' range, searches at once when any filter is preset, and shows the form modally. Each search
''' builds a fresh clInv42, fills its filters through a fixed chain of steps in which later steps
''' may clear earlier filters, loads its Dt42m table into the grid and sums three quantity columns.
''' Clicking a row's select button copies that row's keys into RetornoIn4206a and closes the form,
''' so callers read that field after the dialog returns; it stays Nothing unless a row was selected.
''' </summary>
Public Class In4206a

    '---< Salida >---
    Public RetornoIn4206a As RetornoIn4206a = Nothing

    '---< Campos >---
    Private ww42m As clInv42 = Nothing
    Private Programa As String = "In4206a"
    Private Dt42 As DataTable
    Private DTw As DataTable
    Private PrgTitulo As String = "Mov. Interno de Productos"
    Private TxtError As String '----------------< Mensaje General >---
    Private HayError As Boolean '--------------< Data Error >---

    Private wDate As DateTime '----------------< Fechas >------------
    Private wresp As DialogResult '------------< Cuadro Mensaje >----

    '---< Entrada >---
    Private wMeses As Integer = 0
    ''' <summary>
    ''' Working date shared by Entrada_Comun, for the default range, and Valida_Feh, for formatting
    ''' the picked dates.
    ''' </summary>
    Private wrkFecha As DateTime = Now

    ''' <summary>
    ''' SavCod and SavPrv carry a picked product into the next search only: Valida_Tip copies them
    ''' into the filter and then resets them to zero.
    ''' </summary>
    Private SavIde As Integer = 0
    Private SavTip As Integer = 0
    Private SavCod As Integer = 0
    Private SavPrv As Integer = 0
    Private SavCan As Integer = 0
    Private SavSum As Integer = 0
    Private SavRes As Integer = 0
    Private FechaDesde As Date
    Private SavDes As String = ""

    ''' <summary>
    ''' Entry by agency, type and product: document and client are blanked, and a search runs at
    ''' once when pCod is above zero or pFab is not empty.
    ''' </summary>
    Public Sub Prg_In4206a(ByVal pAge As Integer,
                           ByVal pTip As Integer,
                           ByVal pCod As Integer,
                           ByVal pPrv As Integer,
                           ByVal pFab As String)

        TxtAgeNro1.Text = pAge
        TxtTipNro.Text = pTip
        TxtPrdFab.Text = pFab
        SavTip = pTip
        SavCod = pCod
        SavPrv = pPrv
        TxtDocNro.Text = ""
        TxtCltNro.Text = ""

        Entrada_Comun()

    End Sub

    ''' <summary>
    ''' Entry by document and client: agency, type and product are blanked and the no-date box is
    ''' checked, so that search ignores the date range.
    ''' </summary>
    Public Sub PrgIn4206a_Doc(ByVal pDoc As Integer, ByVal pClt As Integer)

        TxtAgeNro1.Text = ""
        TxtTipNro.Text = ""
        TxtPrdFab.Text = ""
        TxtDocNro.Text = pDoc
        TxtCltNro.Text = pClt
        CBSinFech.Checked = True

        Entrada_Comun()

    End Sub

    Private Sub Entrada_Comun()

        Text = Name & ", Operador: " & LanmedexFact.SegLanmedex.Wp03a.P03aNombre.Trim() & ", Nivel: " & LanmedexFact.SegLanmedex.Wp03a.P03aNIV

        LblCia.Text = LanmedexFact.FacDTMem.ww01a.I01Nom.Trim

        ' Both pickers are capped at the system's current date, and the range ends on it.
        wrkFecha = LanmedexFact.FacDTMem.ww00a.I00Hoy
        DateDesde.MaxDate = wrkFecha
        DateHasta.MaxDate = wrkFecha
        DateHasta.Value = wrkFecha
        wrkFecha = wrkFecha.AddMonths(wMeses)
        ' Moves the start back to day 1 of its month: on day 17, wDia becomes -16 and adding it
        ' gives day 1. With wMeses at zero, the range starts on the first of the current month.
        Dim wDia = wrkFecha.Day
        If wDia > 1 Then
            wDia = ((wDia - 1) * -1)
            wrkFecha = wrkFecha.AddDays(wDia)
        End If
        DateDesde.Value = wrkFecha

        ' Searches automatically only when a filter was preset; otherwise the user starts it with
        ' Buscar.
        If TxtDocNro.Text.Length > 0 Or
           TxtCltNro.Text.Length > 0 Or
           TxtPrdFab.Text.Length > 0 Or
           SavCod > 0 Then
            ValidaTodo()
        End If


        ' Modal, so both entry routines return only after the form closes.
        ShowDialog()

    End Sub

    ''' <summary>
    ''' The order matters: Valida_Aut clears Doc, Trn and Clt, the later steps skip reading them
    ''' when I42Aut is set, and Valida_Doc then clears Ag3, Que, Aut and Trn. Each step runs only
    ''' while HayError is False.
    ''' </summary>
    Private Sub ValidaTodo()

        HayError = False
        TxtError = ""

        Cursor = Cursors.WaitCursor

        ' A new filter object per search, so no filter from an earlier search remains.
        ww42m = New clInv42
        If HayError = False Then
            Valida_Feh()
        End If
        If HayError = False Then
            Valida_Age()
        End If
        If HayError = False Then
            Valida_Tip()
        End If
        If HayError = False Then
            Valida_Fab()
        End If
        If HayError = False Then
            Valida_Aut()
        End If
        If HayError = False Then
            Valida_Doc()
        End If
        If HayError = False Then
            Valida_Trn()
        End If
        If HayError = False Then
            Valida_Clt()
        End If
        If HayError = False Then
            BuscarInv42()
        End If

        MostrarError()

        Cursor = Cursors.Default

    End Sub
    ''' <summary>
    ''' Only clears the message; BuscarInv42 shows its own message box.
    ''' </summary>
    Private Sub MostrarError()

        TxtError = ""

    End Sub

    ''' <summary>
    ''' An empty box gives zero, meaning no filter. Otherwise the text is converted implicitly to a
    ''' number, and the key handler keeps typed input to digits.
    ''' </summary>
    Private Sub Valida_Age()

        ww42m.I42Age = 0
        If TxtAgeNro1.Text.Length > 0 Then
            ww42m.I42Age = TxtAgeNro1.Text
        End If

        ww42m.I42Ag3 = 0
        If TxtAgeNro2.Text.Length > 0 Then
            ww42m.I42Ag3 = TxtAgeNro2.Text
        End If

    End Sub

    Private Sub Valida_Tip()

        ww42m.I42Tip = 0
        If TxtTipNro.Text.Length > 0 Then
            ww42m.I42Tip = TxtTipNro.Text
        End If
        ww42m.I42Cod = SavCod
        ww42m.I42Prv = SavPrv
        SavTip = ww42m.I42Tip
        SavCod = 0
        SavPrv = 0

        ' With a product code given, the product text is blanked, so Valida_Fab leaves I42Fab
        ' empty and the code alone selects the product.
        If ww42m.I42Cod > 0 Then
            TxtPrdFab.Text = ""
        End If

    End Sub

    Private Sub Valida_Fab()

        ww42m.I42Fab = ""
        If TxtPrdFab.Text.Length < 1 Then
            Exit Sub
        End If

        ' Trimmed and upper-cased before being used as a filter.
        ww42m.I42Fab = TxtPrdFab.Text.Trim.ToUpper

    End Sub

    Private Sub Valida_Aut()

        ww42m.I42Que = 0
        If TxtQueNro.Text.Length > 0 Then
            ww42m.I42Que = TxtQueNro.Text
        End If

        ww42m.I42Aut = 0
        If TxtAutNro.Text.Length > 0 Then
            ww42m.I42Aut = TxtAutNro.Text
        End If

        ' A positive I42Aut drops the dates and the Ag3, Doc, Trn and Clt filters. Agency, type,
        ' product and Que still apply.
        If ww42m.I42Aut > 0 Then
            ww42m.FechaDes = ""
            ww42m.FechaHas = ""

            ww42m.I42Ag3 = 0
            ww42m.I42Doc = 0
            ww42m.I42Trn = 0
            ww42m.I42Clt = 0
        End If

    End Sub

    Private Sub Valida_Doc()

        ww42m.I42Doc = 0
        If TxtDocNro.Text.Length > 0 And ww42m.I42Aut = 0 Then
            ww42m.I42Doc = TxtDocNro.Text
        End If

        ' A document number overrides the queue filter read just before. It is not read when an
        ' automatic number was given.
        If ww42m.I42Doc > 0 Then
            ww42m.I42Ag3 = 0
            ww42m.I42Que = 0
            ww42m.I42Aut = 0
            ww42m.I42Trn = 0
        End If

    End Sub

    ''' <summary>
    ''' Read only when neither I42Aut nor I42Doc is set.
    ''' </summary>
    Private Sub Valida_Trn()

        ww42m.I42Trn = 0
        If TxtTrnNro.Text.Length > 0 And ww42m.I42Aut = 0 And ww42m.I42Doc = 0 Then
            ww42m.I42Trn = TxtTrnNro.Text
        End If

    End Sub

    Private Sub Valida_Clt()

        ww42m.I42Clt = 0
        ' The client filter stays alongside a document number and is dropped only when I42Aut is
        ' set.
        If TxtCltNro.Text.Length > 0 And ww42m.I42Aut = 0 Then

            ww42m.I42Clt = TxtCltNro.Text
        End If

    End Sub

    Private Sub Valida_Feh()

        ' Empty strings mean no date filter.
        If CBSinFech.Checked Then
            ww42m.FechaDes = ""
            ww42m.FechaHas = ""
        Else

            wrkFecha = DateDesde.Value.Date
            ' Fixed-width yyyy-MM-dd strings sort the same as the dates, so the string comparison
            ' below orders them correctly.
            ww42m.FechaDes = String.Format("{0:yyyy-MM-dd}", wrkFecha)
            wrkFecha = DateHasta.Value.Date
            ww42m.FechaHas = String.Format("{0:yyyy-MM-dd}", wrkFecha)

            ' A start after the end raises the end to the start, giving a one-day range.
            If ww42m.FechaDes > ww42m.FechaHas Then
                ww42m.FechaHas = ww42m.FechaDes

            End If

        End If

    End Sub

    Private Sub BuscarInv42()

        ' The grid, the row count and the totals all read ww42m.Dt42m after this call.
        ww42m.Lee_Can_Sep()

        DGInv42.AutoGenerateColumns = False '    Do not automatically generated columns

        DGInv42.DataSource = ww42m.Dt42m
        LblCanReg.Text = "Registros: " & ww42m.Dt42m.Rows.Count

        ' Cleared first, so a search that finds no rows shows no totals from the previous one.
        TxtCanTot.Text = ""
        TxtCanSum.Text = ""
        TxtCanRes.Text = ""

        If ww42m.Dt42m.Rows.Count < 1 Then
            TxtError = "No se encontro ningun registro." & vbCrLf &
                       "Revise las fechas DESDE-HASTA." & vbCrLf &
                       "Revise el resto de los filtros."
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        ' The sums run over every row of the table and are converted implicitly to Integer. The
        ' empty case has already exited above.
        SavCan = ww42m.Dt42m.Compute("Sum(I42Can)", "")
        SavSum = ww42m.Dt42m.Compute("Sum(I42CanS)", "")
        SavRes = ww42m.Dt42m.Compute("Sum(I42CanR)", "")

        TxtCanTot.Text = "Total: " & SavCan
        TxtCanSum.Text = SavSum
        TxtCanRes.Text = SavRes

    End Sub

    Private Sub SoloNumeros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtQueNro.KeyPress, TxtAutNro.KeyPress, TxtDocNro.KeyPress, TxtAgeNro1.KeyPress, TxtAgeNro2.KeyPress, TxtCltNro.KeyPress, TxtTrnNro.KeyPress, TxtTipNro.KeyPress
        Dim sKey As Char
        sKey = e.KeyChar
        ' Digits and backspace pass; every other key is swallowed.
        If (sKey >= "0"c AndAlso sKey <= "9"c) Or sKey = ControlChars.Back Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub DgInv42_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGInv42.CellClick
        '---------------------------------------------------------------------------------------------------------< Productos >---
        If DGInv42.Rows.Count < 1 Then
            Exit Sub
        End If
        ' Ignores clicks on the header row or header column, where the index is -1.
        If DGInv42.CurrentRow.Index < 0 OrElse e.RowIndex < 0 Then Exit Sub
        Dim wColNro = e.ColumnIndex
        If wColNro < 0 Then Exit Sub
        Dim wColNom = DGInv42.Columns(wColNro).Name.Trim.ToUpper

        Select Case wColNom

            Case "BTNSEL"
                RetornoIn4206a = New RetornoIn4206a
                ' Values are read by column name from the bound row of the clicked line.
                RetornoIn4206a.I42IDER = DGInv42.CurrentRow.DataBoundItem("I42IDER")
                RetornoIn4206a.I42IDER1 = DGInv42.CurrentRow.DataBoundItem("I42IDER1")
                RetornoIn4206a.I42Age = DGInv42.CurrentRow.DataBoundItem("I42AGE")
                RetornoIn4206a.I42Doc = DGInv42.CurrentRow.DataBoundItem("I42DOC")
                Me.Close()

            Case Else


                Exit Select

        End Select

    End Sub

    Private Sub BtnPrd_Click(sender As Object, e As EventArgs) Handles BtnPrd.Click
        '---------------------------------------------------------------------------------------------------------< Productos >---
        Cursor = Cursors.WaitCursor
        ' This form is hidden while the product picker runs modally, then shown again.
        Visible = False

        Dim mForma = New IN2206a
        mForma.FactIN2206a(SavTip, TxtPrdFab.Text, 1, " ")

        Visible = True
        Cursor = Cursors.Default

        ' A cancelled pick leaves the filters and saved keys unchanged.
        If mForma.RetornoIn2206a Is Nothing Then Exit Sub

        TxtTipNro.Text = mForma.RetornoIn2206a.I21Tip
        TxtPrdFab.Text = mForma.RetornoIn2206a.I21FAB
        SavCod = mForma.RetornoIn2206a.I21COD
        SavPrv = mForma.RetornoIn2206a.I21PRV

        ValidaTodo()
        ' Restored for display because Valida_Tip blanked it when a product code was set.
        TxtPrdFab.Text = mForma.RetornoIn2206a.I21FAB

    End Sub

    Private Sub BtnBuscar_Click(sender As Object, e As EventArgs) Handles BtnBuscar.Click
        ValidaTodo()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click

        Close()

    End Sub

End Class
