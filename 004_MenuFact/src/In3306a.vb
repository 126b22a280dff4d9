' A modal search form for sales documents that filters them by client, date range, agency,
' division, authorization, document, transaction and seller, lists the matches in a grid and shows
' gross and net totals in Bs. or US$. Prg_In3306a and Prg_In3306a_Clt set the starting filter
' values, then Entrada_Comun runs the first search and shows the form. Every search copies the
' controls into a new clInv33 object, and the order of the Valida_ steps lets later filters clear
' earlier ones. Clicking a row's select button returns its I33IDER through RetornoIn3306a, and the
' document button opens a detail form.
Option Strict Off
Option Explicit On

Public Class In3306a

    ''' <summary>
    ''' Stays Nothing unless a BTNSEL cell is clicked, so after ShowDialog returns the caller can
    ''' tell a pick from a plain exit.
    ''' </summary>
    Public RetornoIn3306a As RetornoIn3306a = Nothing ' Retorno con linea click

    ''' <summary>
    ''' Holds both the filter values and the result table, and is recreated on every search so no
    ''' filter carries over from the previous one.
    ''' </summary>
    Dim ww33h As clInv33 = Nothing
    '//
    Dim PrgTitulo As String = "Documentos de VENTA de Productos"

    Dim HayError As Boolean
    ''' <summary>
    ''' Becomes True on the first search, so CBUsd_CheckedChanged does nothing while the form is
    ''' still being set up.
    ''' </summary>
    Dim YaInicio As Boolean = False
    Dim TxtError As String = ""

    Dim wDate As Date
    Dim wresp As DialogResult

    '//
    Dim SavIde As Integer = 0
    '//

    Dim wrkFecha As Date = Date.Now
    ''' <summary>
    ''' Totals are computed once per search and only displayed by Mostrar_Columna, so switching
    ''' currency needs no new query.
    ''' </summary>
    Dim wBruBs As Decimal = 0
    Dim wNetBs As Decimal = 0
    '//
    Dim wBruUs As Decimal = 0
    Dim wNetUs As Decimal = 0

    Public Sub Prg_In3306a()

        TxtAge.Text = SaguFact.FacDTMem.ww02a.I02Age
        '//
        wrkFecha = SaguFact.FacDTMem.ww00a.I00Hoy
        ' Caps both pickers at the shared "today" value, so no future range can be chosen.
        DateDesde.MaxDate = wrkFecha
        DateHasta.MaxDate = wrkFecha
        '//
        DateHasta.Value = wrkFecha
        '//
        Dim wrkDia As Integer = wrkFecha.Day
        ' Moves the start back to the first of the month: on day 17, wrkDia becomes -16 and 17 -
        ' 16 gives day 1; on day 1 nothing changes.
        If wrkDia > 1 Then
            wrkDia = (wrkDia - 1) * -1
            wrkFecha = wrkFecha.AddDays(wrkDia)
        End If
        DateDesde.Value = wrkFecha

        Entrada_Comun()

    End Sub '// Prg_In3306a


    Public Sub Prg_In3306a_Clt(pClt As Integer, pAge As Integer, pDiv As Integer, pDes As String, pHas As String)

        ' Integer parameters go into the text boxes by implicit conversion; a client of 0 is
        ' blanked later by Valida_Clt.
        TxtClt.Text = pClt
        TxtAge.Text = pAge
        TxtDiv.Text = pDiv

        wrkFecha = SaguFact.FacDTMem.ww00a.I00Hoy
        DateHasta.Value = wrkFecha
        ' Without caller dates, the range reaches back 40 years so the client's whole history is
        ' listed.
        DateDesde.Value = wrkFecha.AddYears(-40)

        ' Only a 10-character string is converted to a date, implicitly because Option Strict is
        ' Off; any other length, empty included, keeps the default.
        If pDes.Length = 10 Then
            wrkFecha = pDes
            DateDesde.Value = wrkFecha
        End If

        If pHas.Length = 10 Then
            wrkFecha = pHas
            DateHasta.Value = wrkFecha
        End If

        Entrada_Comun()

    End Sub

    Private Sub Entrada_Comun()

        Me.Text = Me.Name & "  " & "Operador: " & SaguFact.SegSagu.Wp03a.P03aNombre.Trim & ", " & "Nivel: " & SaguFact.SegSagu.Wp03a.P03aNIV

        LblCia.Text = SaguFact.FacDTMem.ww01a.I01Nom.Trim
        ValidaTodo()
        ' Blocks until the form closes, so both entry points return only after a pick or an exit.
        Me.ShowDialog()

    End Sub '// Entrada_Comun

    Private Sub ValidaTodo()

        HayError = False
        YaInicio = True
        TxtError = ""

        Me.Cursor = Cursors.WaitCursor

        ww33h = New clInv33

        ' Order matters: Aut runs after the client and date steps and Doc after Aut, so each can
        ' clear what was already set, and Trn reads I33Aut and I33Doc, so it must come after both.
        If Not HayError Then Valida_Clt()
        If Not HayError Then Valida_Feh()
        If Not HayError Then Valida_Age()
        If Not HayError Then Valida_Div()
        If Not HayError Then Valida_Aut()
        If Not HayError Then Valida_Doc()
        If Not HayError Then Valida_Trn()
        If Not HayError Then Valida_Ven()

        If Not HayError Then BuscarInv33()

        MostrarError()

        Me.Cursor = Cursors.Default

    End Sub '// Fin ValidaTodo()

    Private Sub MostrarError()

        TxtError = ""

    End Sub '//FIn MostrarError

    Private Sub Valida_Clt()

        ww33h.I33Clt = 0
        If TxtClt.Text.Length > 0 Then
            ww33h.I33Clt = TxtClt.Text
        End If
        ' A value of 0, for example from "000", also blanks the text box.
        If ww33h.I33Clt = 0 Then
            TxtClt.Text = ""
        End If

    End Sub

    Private Sub Valida_Age()

        ww33h.I33Age = 0
        If TxtAge.Text.Length > 0 Then
            ww33h.I33Age = TxtAge.Text
        End If

    End Sub

    Private Sub Valida_Div()

        ww33h.I33Div = 0
        If TxtDiv.Text.Length > 0 Then
            ww33h.I33Div = TxtDiv.Text
        End If

    End Sub

    Private Sub Valida_Aut()

        ww33h.I33Que = 0
        If TxtQue.Text.Length > 0 Then
            ww33h.I33Que = TxtQue.Text
        End If

        ww33h.I33Aut = 0
        If TxtAut.Text.Length > 0 Then
            ww33h.I33Aut = TxtAut.Text
        End If

        ' An authorization number replaces the dates, document, transaction and client filters,
        ' while queue, agency, division and seller stay.
        If ww33h.I33Aut > 0 Then
            '// Vaciar las otras

            ww33h.FechaDes = ""
            ww33h.FechaHas = ""

            ww33h.I33Doc = 0
            ww33h.I33Trn = 0
            ww33h.I33Clt = 0

        End If

    End Sub '// fin Valida_Aut()

    Private Sub Valida_Doc()

        ww33h.I33Doc = 0
        If TxtDoc.Text.Length > 0 Then
            ww33h.I33Doc = TxtDoc.Text
        End If

        ' A document number wins over everything Aut keeps too: it also clears the queue and
        ' authorization.
        If ww33h.I33Doc > 0 Then
            '// Vaciar las otras

            ww33h.FechaDes = ""
            ww33h.FechaHas = ""

            ww33h.I33Que = 0
            ww33h.I33Aut = 0
            ww33h.I33Trn = 0
            ww33h.I33Clt = 0

        End If

    End Sub '// fin Valida_Doc()

    Private Sub Valida_Trn()

        ww33h.I33Trn = 0
        ' A transaction is applied only when neither an authorization nor a document is set.
        If TxtTrn.Text.Length > 0 AndAlso ww33h.I33Aut = 0 AndAlso ww33h.I33Doc = 0 Then
            ww33h.I33Trn = TxtTrn.Text
        End If

    End Sub

    Private Sub Valida_Ven()

        ww33h.I33Ven = 0
        If TxtVen.Text.Length > 0 Then
            ww33h.I33Ven = TxtVen.Text
        End If

    End Sub

    Private Sub Valida_Feh()

        wrkFecha = DateDesde.Value.Date
        ww33h.FechaDes = String.Format("{0:yyyy-MM-dd}", wrkFecha)

        wrkFecha = DateHasta.Value.Date()
        ww33h.FechaHas = String.Format("{0:yyyy-MM-dd}", wrkFecha)

        ' yyyy-MM-dd strings sort like dates, so a start after the end lifts the end to the start,
        ' giving a one-day range.
        If ww33h.FechaDes > ww33h.FechaHas Then ww33h.FechaHas = ww33h.FechaDes

    End Sub


    Private Sub BuscarInv33()
        ww33h.LeeReg()
        DGInv33.AutoGenerateColumns = False
        DGInv33.DataSource = ww33h.Dt33
        LblCanReg.Text = "Registros: " & ww33h.Dt33.Rows.Count
        '//
        wBruBs = 0
        wNetBs = 0
        '//
        wBruUs = 0
        wNetUs = 0
        ' Compute on an empty table gives DBNull, which cannot become Decimal, so with no rows the
        ' totals stay zero.
        If ww33h.Dt33.Rows.Count > 0 Then
            wBruBs = ww33h.Dt33.Compute("Sum(I33Sub)", "")
            wNetBs = ww33h.Dt33.Compute("Sum(I33Net)", "")
            '//
            wBruUs = ww33h.Dt33.Compute("Sum(I33SubD)", "")
            wNetUs = ww33h.Dt33.Compute("Sum(I33NetD)", "")
        End If

        Mostrar_Columna()

        '//

    End Sub '// Fin BuscarInv33

    Private Sub Ver_Detalle(ByVal pIde As Integer)

        ww33h.Ubicar_En_Dt(pIde)
        ' If the id is not found in Dt33, no detail form is opened.
        If Not ww33h.Existe Then Exit Sub

        ' Hides this form while the detail form runs and shows it again once PrgIN3305_Ide
        ' returns.
        Me.Visible = False
        Me.Cursor = Cursors.WaitCursor

        Dim Prg33 As New IN3305a
        Prg33.PrgIN3305_Ide(pIde)

        Me.Cursor = Cursors.Default
        Me.Visible = True

    End Sub


    Private Sub SoloNumeros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtDoc.KeyPress, TxtClt.KeyPress, TxtAut.KeyPress, TxtQue.KeyPress, TxtAge.KeyPress, TxtDiv.KeyPress, TxtVen.KeyPress, TxtTrn.KeyPress

        '// Solo digitos
        Dim ch As Char = e.KeyChar
        ' Digits and Backspace pass; any other key is swallowed by setting Handled.
        If (ch >= "0"c AndAlso ch <= "9"c) Or ch = ControlChars.Back Then
            e.Handled = False
        Else
            e.Handled = True
        End If

    End Sub


    Private Sub Mostrar_Columna()

        ' Hides all four amount columns before showing one pair, so only one currency is ever
        ' visible.
        I33Sub.Visible = False
        I33Net.Visible = False
        '//
        I33SubD.Visible = False
        I33NetD.Visible = False
        '//
        If CBUsd.Checked Then
            I33SubD.Visible = True
            I33NetD.Visible = True
            LblTotBru.Text = "Us$: " & Format(wBruUs, "N2")
            LblTotNet.Text = "Us$: " & Format(wNetUs, "N2")
        Else
            I33Sub.Visible = True
            I33Net.Visible = True
            LblTotBru.Text = "Bs.: " & Format(wBruBs, "N2")
            LblTotNet.Text = "Bs.: " & Format(wNetBs, "N2")
        End If

    End Sub

    Private Sub CBUsd_CheckedChanged(sender As Object, e As EventArgs) Handles CBUsd.CheckedChanged

        If Not YaInicio Then Exit Sub
        Mostrar_Columna()

    End Sub

    Private Sub DgInv33_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGInv33.CellClick

        If DGInv33.Rows.Count < 1 Then Exit Sub
        If DGInv33.CurrentRow.Index < 0 Then Exit Sub

        Dim wrkFil As Integer = e.RowIndex
        Dim wrkCol As Integer = e.ColumnIndex

        If wrkFil < 0 Then Exit Sub
        If wrkCol < 0 Then Exit Sub

        ' Names are trimmed and uppercased, so the match does not depend on how the designer cased
        ' them.
        Dim wrkColName As String = DGInv33.Columns(wrkCol).Name.Trim.ToUpper

        Select Case wrkColName
            Case "BTNSEL"
                Me.RetornoIn3306a = New RetornoIn3306a
                ' Reads the id from the row's bound data item, not from a grid cell.
                Me.RetornoIn3306a.I33IDER = DGInv33.CurrentRow.DataBoundItem("I33IDER")
                Me.Close()
            Case "BTNDOC"
                '//
                SavIde = DGInv33.CurrentRow.DataBoundItem("I33IDER")
                Ver_Detalle(SavIde)
            Case Else

        End Select

    End Sub


    Private Sub BtnBuscar_Click(sender As Object, e As EventArgs) Handles BtnBuscar.Click
        ' Reruns every validation step and the query with the current filter values.
        ValidaTodo()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

End Class '// CLASE
