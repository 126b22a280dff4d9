''' <summary>
''' A modal Windows Forms dialog that searches internal product movements through a clInv32 object
''' and lists them in a grid. Callers come in through PrgIn3206a_Prd, with a product and type, or
''' PrgIn3206c2_Doc, with a document and client. Both fill the filter boxes and then call
''' Entrada_Comun, which sets the default date range, runs a first search when a filter is present
''' and shows the dialog. Each search in ValidaTodo copies the boxes into a fresh clInv32 in a fixed
''' order where later steps can clear fields set by earlier ones, then loads and totals the rows.
''' Grid clicks open related dialogs, search again by document, or store the chosen row's IDs and
''' close.
''' </summary>
Public Class In3206c2

    ''' <summary>
    ''' Stays Nothing unless the select cell of a row is clicked, so after the dialog returns the
    ''' caller can tell a selection from a plain close.
    ''' </summary>
    Public RetornoIn3206c2 As RetornoIn3206c2 = Nothing
    Dim ww32m As clInv32 = Nothing
    Dim Programa As String = "IN3206c2"
    Dim DT32 As DataTable
    Dim DTw As DataTable
    Dim PrgTitulo As String = "Mov. Interno de Productos"
    Dim TxtError As String
    Dim HayError As Boolean
    Dim wDate As Date
    Dim wresp As DialogResult
    ''' <summary>
    ''' Month offset added to the working date before moving to day 1; with 0 the default range
    ''' starts on the first of the current month.
    ''' </summary>
    Dim wMeses As Integer = 0

    Dim wrkFecha As Date = Date.Now

    ''' <summary>
    ''' SavCod and SavPrv carry a product from the entry point or the product picker into one search
    ''' only, because Valida_Tip sets them back to 0 after copying them.
    ''' </summary>
    Dim SavIde As Integer = 0
    Dim SavTip As Integer = 0
    Dim SavCod As Integer = 0
    Dim SavPrv As Integer = 0
    Dim SavClt As Integer = 0
    Dim SavCan As Integer = 0
    Dim SavSum As Integer = 0
    Dim SavRes As Integer = 0
    Dim FechaDesde As Date
    Dim SavDes As String = ""

    Public Sub PrgIn3206a_Prd(ByVal pAge As Integer _
                            , ByVal pTip As Integer _
                            , ByVal pCod As Integer _
                            , ByVal pPrv As Integer _
                            , ByVal pFab As String _
                            , Optional ByVal pClt As Integer = 0)

        If pAge > 0 Then TxtAgeNro1.Text = pAge
        If pTip > 0 Then TxtTipNro.Text = pTip
        TxtPrdFab.Text = pFab.Trim
        TxtDocNro.Text = ""
        SavTip = pTip
        SavCod = pCod
        SavPrv = pPrv
        SavClt = pClt
        ' A known client locks the client box and turns off the date filter, so every movement of
        ' that client can be listed.
        If SavClt > 0 Then
            TxtCltNro.Text = SavClt
            TxtCltNro.Enabled = False
            CBSinFech.Checked = True
        End If
        Entrada_Comun()

    End Sub
    Public Sub PrgIn3206c2_Doc(ByVal pDoc As Integer, ByVal pClt As Integer)

        TxtAgeNro1.Text = ""
        TxtTipNro.Text = ""
        TxtPrdFab.Text = ""
        If pDoc > 0 Then TxtDocNro.Text = pDoc
        If pClt > 0 Then TxtCltNro.Text = pClt
        CBSinFech.Checked = True
        Entrada_Comun()

    End Sub
    Private Sub Entrada_Comun()

        Text = Me.Name _
        & ", Operador: " & SaguFact.SegSagu.Wp03a.P03aNombre.Trim _
        & ", Nivel: " & SaguFact.SegSagu.Wp03a.P03aNIV

        LblCia.Text = SaguFact.FacDTMem.ww01a.I01Nom.Trim

        ' The working date comes from the stored company date, not the clock, and caps both
        ' pickers so no later date can be chosen.
        wrkFecha = CDate(SaguFact.FacDTMem.ww00a.I00Hoy)

        DateDesde.MaxDate = wrkFecha
        DateHasta.MaxDate = wrkFecha

        DateHasta.Value = wrkFecha
        wrkFecha = wrkFecha.AddMonths(wMeses)
        ' Moves back to the first of the month: day 17 gives DiaSemana = -16, and AddDays(-16)
        ' lands on day 1. DateHasta was already set, so the end stays on the working date.
        Dim DiaSemana As Integer = wrkFecha.Day
        If DiaSemana > 1 Then
            DiaSemana = (DiaSemana - 1) * -1
            wrkFecha = wrkFecha.AddDays(DiaSemana)
        End If
        DateDesde.Value = wrkFecha

        ' Searches on opening only when some filter was passed in; otherwise the grid stays empty
        ' until Buscar is pressed.
        If TxtDocNro.Text.Length > 0 _
        Or TxtCltNro.Text.Length > 0 _
        Or TxtPrdFab.Text.Length > 0 _
        Or SavCod > 0 Then ValidaTodo()

        ShowDialog()

    End Sub
    ''' <summary>
    ''' Order matters: Valida_Aut clears dates, second agency, document, transaction and client, but
    ''' Valida_Doc, Valida_Trn and Valida_Clt run after it and read document, transaction and client
    ''' again from their boxes. A document number finally clears second agency, queue and automatic
    ''' number, while the transaction is read again.
    ''' </summary>
    Private Sub ValidaTodo()

        HayError = False
        TxtError = ""

        Me.Cursor = Cursors.WaitCursor

        ' A new instance for each search keeps filters from the last search from leaking into this
        ' one.
        ww32m = New clInv32

        If HayError = False Then Valida_Feh()

        If HayError = False Then Valida_Age()

        If HayError = False Then Valida_Tip()
        If HayError = False Then Valida_Fab()
        If HayError = False Then Valida_Aut()
        If HayError = False Then Valida_Doc()
        If HayError = False Then Valida_Trn()
        If HayError = False Then Valida_Clt()
        If HayError = False Then Valida_Nam()

        If HayError = False Then BuscarInv32()

        MostrarError()

        Me.Cursor = Cursors.Default

        Exit Sub

    End Sub
    Private Sub MostrarError()

        ' Only resets the text; the empty-result message is shown directly by BuscarInv32.
        TxtError = ""

    End Sub
    Private Sub Valida_Age()


        ww32m.I32Age = 0
        ' An empty box leaves the field at 0; otherwise the digits are converted implicitly from
        ' the text.
        If TxtAgeNro1.Text.Length > 0 Then ww32m.I32Age = TxtAgeNro1.Text
        ww32m.I32Ag3 = 0
        If TxtAgeNro2.Text.Length > 0 Then ww32m.I32Ag3 = TxtAgeNro2.Text

        Exit Sub

    End Sub
    Private Sub Valida_Tip()


        ww32m.I32Tip = 0
        If TxtTipNro.Text.Length > 0 Then ww32m.I32Tip = TxtTipNro.Text
        ' The saved product code and provider are used once and then reset, so a later search
        ' without the picker filters by type and the product text only.
        ww32m.I32Cod = SavCod
        ww32m.I32Prv = SavPrv

        SavTip = ww32m.I32Tip
        SavCod = 0
        SavPrv = 0

        Exit Sub

    End Sub
    Private Sub Valida_Fab()

        ww32m.I21Fab = TxtPrdFab.Text.Trim.ToUpper
        ' The uppercased value is written back so the box shows exactly what was searched.
        TxtPrdFab.Text = ww32m.I21Fab
        If TxtPrdFab.Text.Length < 1 Then Exit Sub
        ' When a product code is given, the name box is cleared, so Valida_Nam later sends an
        ' empty name and the code alone filters the product.
        TxtPrdNam.Text = ""

        Exit Sub

    End Sub
    Private Sub Valida_Aut()


        ww32m.I32Que = 0
        If TxtQueNro.Text.Length > 0 Then ww32m.I32Que = TxtQueNro.Text
        ww32m.I32Aut = 0
        If TxtAutNro.Text.Length > 0 Then ww32m.I32Aut = TxtAutNro.Text

        If ww32m.I32Aut > 0 Then
            ww32m.FechaDes = ""
            ww32m.FechaHas = ""
            ww32m.I32Ag3 = 0
            ww32m.I32Doc = 0
            ww32m.I32Trn = 0
            ww32m.I32Clt = 0
        End If

        Exit Sub

    End Sub
    Private Sub Valida_Doc()

        ww32m.I32Doc = 0
        If TxtDocNro.Text.Length > 0 Then ww32m.I32Doc = TxtDocNro.Text
        If ww32m.I32Doc > 0 Then
            ww32m.I32Ag3 = 0
            ww32m.I32Que = 0
            ww32m.I32Aut = 0
            ww32m.I32Trn = 0

        End If

        Exit Sub

    End Sub
    Private Sub Valida_Trn()


        ww32m.I32Trn = 0
        If TxtTrnNro.Text.Length > 0 Then ww32m.I32Trn = TxtTrnNro.Text

        Exit Sub

    End Sub
    Private Sub Valida_Clt()

        ww32m.I32Clt = 0
        If TxtCltNro.Text.Length > 0 Then ww32m.I32Clt = TxtCltNro.Text

    End Sub
    Private Sub Valida_Nam()


        ww32m.I21Nam = TxtPrdNam.Text.Trim.ToUpper
        TxtPrdNam.Text = ww32m.I21Nam

        Exit Sub

    End Sub
    Private Sub Valida_Feh()

        If CBSinFech.Checked Then
            ww32m.FechaDes = ""
            ww32m.FechaHas = ""

        Else
            wrkFecha = DateDesde.Value.Date
            ww32m.FechaDes = String.Format("{0:yyyy-MM-dd}", wrkFecha)
            wrkFecha = DateHasta.Value.Date
            ww32m.FechaHas = String.Format("{0:yyyy-MM-dd}", wrkFecha)
            ' The yyyy-MM-dd strings sort like dates; if the start is after the end, the end is
            ' raised to it, so day 20 to day 10 of one month becomes a one-day range on day 20.
            If ww32m.FechaDes > ww32m.FechaHas Then ww32m.FechaHas = ww32m.FechaDes


        End If

        Exit Sub

    End Sub
    Private Sub BuscarInv32()

        ww32m.Lee_Can_Sep()

        ' Only the grid's own columns are shown, not every column of the table.
        DGInv32.AutoGenerateColumns = False
        DGInv32.DataSource = ww32m.Dt32m
        LblCanReg.Text = "Registros: " & ww32m.Dt32m.Rows.Count

        LblCanTot.Text = ""
        LblCanSum.Text = ""
        LblCanRes.Text = ""
        ' An empty result leaves the totals blank and shows a message instead.
        If ww32m.Dt32m.Rows.Count < 1 Then
            TxtError = "No se encontro ningun registro." _
                & vbCrLf & "Revise las fechas DESDE-HASTA." _
                & vbCrLf & "Revise el resto de los filtros."
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Exit Sub
        Else
            ' Compute with an empty filter sums every row, and each result is converted implicitly
            ' to Integer.
            SavCan = ww32m.Dt32m.Compute("Sum(I32Can)", "")
            SavSum = ww32m.Dt32m.Compute("Sum(I32CanSum)", "")
            SavRes = ww32m.Dt32m.Compute("Sum(I32CanRes)", "")

            LblCanTot.Text = "Total: " & SavCan
            LblCanSum.Text = SavSum
            LblCanRes.Text = SavRes

        End If

        Exit Sub

    End Sub
    Private Sub Ver_Existencia(ByVal pTip, ByVal pCod, ByVal pPrv)

        Me.Cursor = Cursors.WaitCursor
        ' Hides this dialog while the stock view is open and shows it again once FactIN2206c
        ' returns.
        Visible = False

        Dim r2 As New IN2206c
        r2.FactIN2206c(CInt(pTip), CInt(pCod), CInt(pPrv))

        Visible = True
        Me.Cursor = Cursors.Default
        Exit Sub

    End Sub
    Private Sub Ver_Automatico(ByVal pIde, ByVal pAge, ByVal pQue, ByVal pAut)

        Me.Cursor = Cursors.WaitCursor
        Visible = False

        Dim r32 As New In3105a
        r32.In3105a_Doc(pIde, pAge, pQue, pAut)

        Visible = True
        Me.Cursor = Cursors.Default
        Exit Sub

    End Sub
    Private Sub SoloNumeros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtAutNro.KeyPress, TxtCltNro.KeyPress, TxtAgeNro2.KeyPress, TxtQueNro.KeyPress, TxtDocNro.KeyPress, TxtTipNro.KeyPress, TxtAgeNro1.KeyPress, TxtTrnNro.KeyPress

        Dim tecla As Char = e.KeyChar

        ' Lets only digits and Backspace through; any other key is marked handled and dropped.
        If (tecla >= "0"c AndAlso tecla <= "9"c) = True Or tecla = ControlChars.Back Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub DGInv32_CellMouseEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DGInv32.CellMouseEnter

        If DGInv32.Rows.Count < 1 Then Exit Sub
        If e.RowIndex < 0 Then Exit Sub

        If e.RowIndex >= 0 AndAlso Not e.ColumnIndex < 0 Then
            ' Tooltips are set on each row as the mouse enters it.
            DGInv32.Rows(e.RowIndex).Cells("I21FAB").ToolTipText = "Si hace click aqui, puede ver la Existencia"
            DGInv32.Rows(e.RowIndex).Cells("I32AUT").ToolTipText = "Si hace click aqui, puede ver El Documento"
        End If
        Exit Sub

    End Sub
    Private Sub DGInv32_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DGInv32.CellMouseClick

        If DGInv32.Rows.Count < 1 Then Exit Sub
        If e.RowIndex < 0 Then Exit Sub
        If DGInv32.CurrentRow.Index < 0 Then Exit Sub

        Dim columnIndex As Integer = e.ColumnIndex
        If (columnIndex < 0) Then Return

        Dim NomColumna As String = DGInv32.Columns(columnIndex).Name.Trim.ToUpper

        If NomColumna = "I32AUT" Then
            ' Reads the row ID from the bound data item, not from a grid cell.
            Dim wideR As Integer = DGInv32.CurrentRow.DataBoundItem("I32IDER")

            Ver_Automatico(wideR, 0, 0, 0)
            Exit Sub

        ElseIf NomColumna = "I32DOC" Then
            ' Skips when the box already holds a document of two or more digits; a single digit is
            ' replaced by the clicked document.
            If TxtDocNro.Text.Length > 1 Then Exit Sub
            TxtDocNro.Text = DGInv32.CurrentRow.DataBoundItem("I32DOC")
            ' Clears both agencies so they don't narrow the new document search.
            TxtAgeNro1.Text = ""
            TxtAgeNro2.Text = ""
            ValidaTodo()
            Exit Sub

        ElseIf NomColumna = "I21FAB" Then
            ' Cell values go through ToString and are converted implicitly to Integer.
            Dim I32Tip As Integer = DGInv32.CurrentRow.Cells("I32TIP").Value.ToString
            Dim I32Cod As Integer = DGInv32.CurrentRow.Cells("I32COD").Value.ToString
            Dim I32Prv As Integer = DGInv32.CurrentRow.Cells("I32PRV").Value.ToString

            Ver_Existencia(I32Tip, I32Cod, I32Prv)
            Exit Sub

        ElseIf NomColumna = "BTNSEL" Then

            RetornoIn3206c2 = New RetornoIn3206c2
            ' Both IDs are stored before Close so the caller can read them.
            RetornoIn3206c2.I32IDER = DGInv32.CurrentRow.DataBoundItem("I32IDER")
            RetornoIn3206c2.I32IDER1 = DGInv32.CurrentRow.DataBoundItem("I32IDER1")
            Close()

        Else

        End If

    End Sub

    Private Sub BtnPrd_Click(sender As Object, e As EventArgs) Handles BtnPrd.Click


        Me.Cursor = Cursors.WaitCursor
        Visible = False

        Dim r2 As New IN2206a

        ' Opens the product picker with the current type and product text.
        r2.FactIN2206a(SavTip, TxtPrdFab.Text, 1, " ")

        Visible = True
        Me.Cursor = Cursors.Default

        If r2.RetornoIn2206a Is Nothing Then Exit Sub

        TxtTipNro.Text = r2.RetornoIn2206a.I21Tip
        TxtPrdFab.Text = r2.RetornoIn2206a.I21FAB
        SavCod = r2.RetornoIn2206a.I21COD
        SavPrv = r2.RetornoIn2206a.I21PRV
        ValidaTodo()
        ' Set again after ValidaTodo, whose Valida_Fab trims and uppercases the box, so the
        ' picker's exact value is shown.
        TxtPrdFab.Text = r2.RetornoIn2206a.I21FAB

        Exit Sub

    End Sub

    Private Sub BtnBuscar_Click(sender As Object, e As EventArgs) Handles BtnBuscar.Click

        ValidaTodo()

        Exit Sub

    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click

        Close()

        Exit Sub

    End Sub
End Class
