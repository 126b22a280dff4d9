' Lists the day's sales documents, filtered by agency, division, document, transaction,
' salesperson, client and status, and totals their gross and net amounts in Bs or US$. FactIn4306a
' fills the filters from its arguments, runs a first search and then shows the form as a modal
' dialog. Every search, status change and return from a detail view calls Valida_Todo, which
' builds a new clInv43 from the text boxes and reloads the grid. A grid button either copies the
' row into RetornoIn4306a and closes the form, or opens IN4305a with the document detail.
' RetornoIn4306a is still Nothing after ShowDialog if no row was selected.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports SaguFact

Public Class In4306a
    '**************************************************************
    '*   Documentos de VENTA del Dia de hoy y detalle de productos
    '**************************************************************
    Public RetornoIn4306a As RetornoIn4306a = Nothing

    ''' <summary>
    ''' A new instance replaces this on every Valida_Todo call, and the event handlers treat Nothing
    ''' as meaning that no search has run yet.
    ''' </summary>
    Private ww43 As clInv43 = Nothing
    Private Programa As String = "In4306a"
    Private PrgTitulo As String = Programa & " - Consulta Documentos de VENTA del Dia"
    Private TxtError As String
    Private HayError As Boolean = False
    ''' <summary>
    ''' The status code is kept here rather than on ww43, so it survives ww43 being rebuilt and is
    ''' copied onto each new query.
    ''' </summary>
    Private SavSt1 As Integer = 0
    Private wDoc As String = "1"
    ''' <summary>
    ''' These totals are kept between loads so that switching currency with CBUsd only redraws the
    ''' labels and does not query again.
    ''' </summary>
    Private wBruBs As Decimal = 0
    Private wNetBs As Decimal = 0
    Private wBruUs As Decimal = 0
    Private wNetUs As Decimal = 0
    '
    Public Sub FactIn4306a(pAge As Integer, pClt As Integer, pDoc As Integer)
        '
        '- Inicializar
        Text = Name & ",  Operador: " & SegSagu.Wp03a.P03aNombre.Trim & ", Nivel: " & SegSagu.Wp03a.P03aNIV
        '--
        LblTit.Text = LblTit.Text.Trim & vbNewLine & FacDTMem.ww01a.I01Nom.Trim
        ' Operators assigned to a branch cannot change the agency filter.
        If SegSagu.Wp03a.Wp05f.P05fSuc > 0 Then TxtAge.Enabled = False
        TxtAge.Text = pAge
        TxtClt.Text = pClt
        TxtDoc.Text = pDoc
        ' Operators with a level above 3 do not see the totals.
        If SegSagu.Wp03a.P03aNIV > 3 Then
            LblTotBru.Visible = False
            LblTotNet.Visible = False
        End If
        ' On a new form any change event raised here exits early because ww43 is still Nothing, so
        ' the first search runs with SavSt1 = 0.
        ComboSit.SelectedIndex = 0
        Valida_Todo()
        '-
        ShowDialog()
    End Sub

    Private Sub Valida_Todo()
        ' Each validator runs only while HayError is False, and the search runs only if no step
        ' set it.
        HayError = False
        TxtError = ""
        '--
        ww43 = New clInv43
        ww43.I43Cia = FacDTMem.ww01a.I01Cia
        If Not HayError Then Valida_Age()
        If Not HayError Then Valida_Div()
        If Not HayError Then Valida_Doc()
        If Not HayError Then Valida_Trn()
        If Not HayError Then Valida_Ven()
        If Not HayError Then Valida_Clt()
        ' The status filter is applied after the text-box validators and comes from the saved
        ' combo value, not from a text box.
        ww43.I43St1 = SavSt1
        If Not HayError Then BuscarInv43()
    End Sub

    Private Sub Valida_Age()
        ww43.I43Age = 0
        ' The text is converted implicitly to a number, and the KeyPress handler limits typing to
        ' digits.
        If TxtAge.Text.Length > 0 Then ww43.I43Age = TxtAge.Text
        ' A value of zero clears the box, so "0" and an empty box both mean no agency filter.
        If ww43.I43Age = 0 Then TxtAge.Text = ""
    End Sub

    Private Sub Valida_Div()
        ww43.I43Div = 0
        If TxtDiv.Text.Length > 0 Then ww43.I43Div = TxtDiv.Text
        If ww43.I43Div = 0 Then TxtDiv.Text = ""
    End Sub

    Private Sub Valida_Doc()
        ww43.I43Doc = 0
        If TxtDoc.Text.Length > 0 Then ww43.I43Doc = TxtDoc.Text
        If ww43.I43Doc = 0 Then TxtDoc.Text = ""
    End Sub

    Private Sub Valida_Trn()
        ww43.I43Trn = 0
        If TxtTrn.Text.Length > 0 Then ww43.I43Trn = TxtTrn.Text
        ' Only transaction codes 201 to 299 filter the search; for example 150 or 300 is reset to
        ' 0 and the box is cleared.
        If ww43.I43Trn = 0 Or ww43.I43Trn < 201 Or ww43.I43Trn > 299 Then
            ww43.I43Trn = 0
            TxtTrn.Text = ""
        Else
            '
        End If
    End Sub

    Private Sub Valida_Ven()
        ww43.I43Ven = 0
        If TxtVen.Text.Length > 0 Then ww43.I43Ven = TxtVen.Text
        If ww43.I43Ven = 0 Then TxtVen.Text = ""
    End Sub

    Private Sub Valida_Clt()
        ww43.I43Clt = 0
        If TxtClt.Text.Length > 0 Then ww43.I43Clt = TxtClt.Text
        If ww43.I43Clt = 0 Then TxtClt.Text = ""
    End Sub
    '
    Private Sub BuscarInv43()
        Cursor = Cursors.WaitCursor
        '- Leer Informacion
        ww43.LeeReg()
        '- Visualizar registros encontrados
        DGInv43.AutoGenerateColumns = False
        DGInv43.DataSource = ww43.Dt43
        LblCanReg.Text = "Registros: " & ww43.Dt43.Rows.Count
        ' The totals are reset first so that an empty result shows 0.00 instead of the previous
        ' search's totals.
        wBruBs = 0
        wNetBs = 0
        wBruUs = 0
        wNetUs = 0
        ' Compute with Sum returns DBNull when there are no rows, and DBNull cannot be assigned to
        ' a Decimal, so the sums run only when rows exist.
        If ww43.Dt43.Rows.Count > 0 Then
            wBruBs = ww43.Dt43.Compute("Sum(I43Sub)", "")
            wNetBs = ww43.Dt43.Compute("Sum(I43Net)", "")
            '
            wBruUs = ww43.Dt43.Compute("Sum(I43SubD)", "")
            wNetUs = ww43.Dt43.Compute("Sum(I43NetD)", "")
        End If
        Mostrar_Columna()
        '
        Cursor = Cursors.Default
    End Sub

    Private Sub Mostrar_Columna()
        '--  Mostrar Columnas Bs o $
        I43Net.Visible = False
        I43NetD.Visible = False
        ' Only one net column is visible at a time, and the total labels switch currency with it.
        If CBUsd.Checked Then
            I43NetD.Visible = True
            LblTotBru.Text = "Us$: " & Format(wBruUs, "N2")
            LblTotNet.Text = "Us$: " & Format(wNetUs, "N2")
        Else
            I43Net.Visible = True
            LblTotBru.Text = "Bs.: " & Format(wBruBs, "N2")
            LblTotNet.Text = "Bs.: " & Format(wNetBs, "N2")
        End If

    End Sub
    '
    Private Sub BtnBuscar_Click(sender As Object, e As EventArgs) Handles BtnBuscar.Click
        Valida_Todo()
    End Sub
    Private Sub VerDetalle()
        Cursor = Cursors.WaitCursor
        '-  Ver Detalle de Factura
        Dim rr As New IN4305a
        ' A record with an id is opened by that id; otherwise it is looked up by agency, document,
        ' client and the I43Que and I43Aut values. After the detail view returns, the grid is
        ' reloaded with the current filters.
        If ww43.I43IDER > 0 Then
            rr.PrgIN4305_Ide(ww43.I43IDER)
        Else
            rr.PrgIN4305_Doc(ww43.I43Age, ww43.I43Doc, ww43.I43Clt, ww43.I43Que, ww43.I43Aut)
        End If
        '- Refrescar la Grilla
        Valida_Todo()
        '-
        Cursor = Cursors.Default
    End Sub

    Private Sub BtnHis_Click(sender As Object, e As EventArgs) Handles BtnHis.Click
        ' The form is hidden while Prg_In3306a runs and is shown again when it returns.
        Visible = False
        '- Consulta de Revision de Ventas
        Dim rr As New In3306a
        rr.Prg_In3306a()
        '-
        Visible = True
    End Sub

    Private Sub CBUsd_CheckedChanged(sender As Object, e As EventArgs) Handles CBUsd.CheckedChanged
        ' The checkbox can change before the first load, when there are no totals to show yet.
        If ww43 Is Nothing Then Exit Sub
        Mostrar_Columna()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Close()
    End Sub

    Private Sub ComboSit_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboSit.SelectedIndexChanged
        If ww43 Is Nothing Then Exit Sub
        ' The first character of the selected item becomes the status code; for example, an item
        ' that begins with "2" gives SavSt1 = 2.
        SavSt1 = ComboSit.SelectedItem.substring(0, 1)
        Valida_Todo()
    End Sub

    Private Sub SoloNumeros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtTrn.KeyPress, TxtDoc.KeyPress, TxtClt.KeyPress, TxtAge.KeyPress, TxtDiv.KeyPress, TxtVen.KeyPress
        Dim wKey As Char = e.KeyChar
        ' Only digits and Backspace reach the filter boxes; any other key is discarded.
        If (wKey >= "0"c AndAlso wKey <= "9"c) Or wKey = ChrW(Keys.Back) Then
            '- Permite ingresar estos caracteres
            e.Handled = False
        Else
            '- No Permite Ingresar otros caracteres
            e.Handled = True
        End If
    End Sub

    Private Sub DGInv43_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGInv43.CellClick
        '- Determinar Boton
        If e.RowIndex < 0 Then
            Exit Sub
        End If
        If e.ColumnIndex < 0 Then
            Exit Sub
        End If
        '
        If DGInv43.RowCount < 1 Then Exit Sub
        '--
        Dim c As Integer = e.ColumnIndex
        Dim callName As String = DGInv43.Columns(c).Name.Trim.ToUpper
        If DGInv43.CurrentRow.Index > -1 Then
            If callName = "BTNSEL" Then
                '--  Seleccionar Factura
                RetornoIn4306a = New RetornoIn4306a
                ' The caller receives the clicked row's key fields, and the company is taken from
                ' the global company record.
                RetornoIn4306a.I43IdeR = DGInv43.CurrentRow.Cells("I43IdeR").Value
                RetornoIn4306a.I43Cia = FacDTMem.ww01a.I01Cia
                RetornoIn4306a.I43Age = DGInv43.CurrentRow.Cells("I43Age").Value
                RetornoIn4306a.I43Doc = DGInv43.CurrentRow.Cells("I43Doc").Value
                RetornoIn4306a.I43Clt = DGInv43.CurrentRow.Cells("I43Clt").Value
                RetornoIn4306a.I43Que = DGInv43.CurrentRow.Cells("I43Que").Value
                RetornoIn4306a.I43Aut = DGInv43.CurrentRow.Cells("I43Aut").Value
                Close()
                Exit Sub
            ElseIf callName = "BTNDOC" Then
                '--  Ver Documento
                ww43.I43IDER = DGInv43.CurrentRow.Cells("I43IdeR").Value
                ww43.I43Cia = FacDTMem.ww01a.I01Cia
                ww43.I43Age = DGInv43.CurrentRow.Cells("I43Age").Value
                ww43.I43Doc = DGInv43.CurrentRow.Cells("I43Doc").Value
                ww43.I43Clt = DGInv43.CurrentRow.Cells("I43Clt").Value
                ww43.I43Que = DGInv43.CurrentRow.Cells("I43Que").Value
                ww43.I43Aut = DGInv43.CurrentRow.Cells("I43Aut").Value
                ' VerDetalle reads these key fields from ww43, and its Valida_Todo call then
                ' replaces ww43.
                VerDetalle()
            End If
        Else
            Exit Sub
        End If
        '
    End Sub

    Private Sub DGInv43_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DGInv43.CellFormatting
        Dim Cell As String = DGInv43.Columns(e.ColumnIndex).Name.Trim.ToUpper
        ' The I43ERR column shows only a colour: its code sets the background, for example "21"
        ' gives red. Null is treated as "0", and codes not listed here keep the default colour.
        If Cell = "I43ERR" Then
            If IsDBNull(e.Value) Then e.Value = "0"
            wDoc = e.Value
            '
            If wDoc = "1" Then e.CellStyle.BackColor = Color.Yellow
            If wDoc = "2" Then e.CellStyle.BackColor = Color.Orange
            If wDoc = "3" Then e.CellStyle.BackColor = Color.Navy
            If wDoc = "4" Then e.CellStyle.BackColor = Color.Green
            If wDoc = "6" Then e.CellStyle.BackColor = Color.Pink
            If wDoc = "7" Then e.CellStyle.BackColor = Color.YellowGreen
            If wDoc = "11" Then e.CellStyle.BackColor = Color.Black
            If wDoc = "12" Then e.CellStyle.BackColor = Color.Blue
            If wDoc = "21" Then e.CellStyle.BackColor = Color.Red
            ' The code text is blanked after colouring so that the cell shows only the colour.
            e.Value = "  "
        End If
    End Sub
End Class
