''' <summary>
''' A modal form that lists quotations stored in a clInv47 table, filtered by agency, division,
''' document, client and salesperson, and totals them in bolivars or dollars. FactIn4706a fills the
''' filter boxes from shared session data and runs Valida_Todo before ShowDialog. Valida_Todo builds
''' a new ww47a, copies each box into it, loads the rows through Buscar_Inv47 and hands the cached
''' sums to Cambio_Moneda. Grid buttons view, delete or select a row. Selecting fills RetornoIN4706a
''' and closes the form, so the caller reads it once ShowDialog returns; closing any other way
''' leaves it Nothing.
''' </summary>
Public Class IN4706a
    '==============================================================================================================================
    Public RetornoIN4706a As RetornoIN4706a = Nothing
    ''' <summary>
    ''' Replaced on every search, so view, delete and select always work against the most recently
    ''' loaded table.
    ''' </summary>
    Private ww47a As clInv47 = Nothing
    Private PrgTitulo As String = "COTIZACIONES"
    Private TxtError As String = ""
    Private HayError As Boolean = False
    '
    Private wSubB As Decimal = 0D
    Private wImvB As Decimal = 0D
    Private wNetB As Decimal = 0D
    Private wSubD As Decimal = 0D
    Private wImvD As Decimal = 0D
    Private wNetD As Decimal = 0D
    '==============================================================================================================================
    Public Sub FactIn4706a(ByVal pCltNro As Integer, ByVal pDocNro As Integer)
        Me.Text = Me.Name + " Operador: " + CStr(SaguFact.SegSagu.Wp03a.P03aNIV) + ", Nivel: " + CStr(SaguFact.SegSagu.Wp03a.P03aNIV)
        '
        If SaguFact.SegSagu.Wp03a.P03aNIV > 2 Then BtnEli.Visible = False
        If SaguFact.SegSagu.Wp03a.P03aNIV > 3 Then TxtAge.Enabled = False
        '
        LblCia.Text = SaguFact.FacDTMem.ww01a.I01Nom.Trim
        TxtAge.Text = CStr(SaguFact.FacDTMem.ww02a.I02Age)
        TxtDiv.Text = CStr(SaguFact.FacDTMem.wwD01.D01Nro)
        TxtClt.Text = CStr(pCltNro)
        TxtDoc.Text = CStr(pDocNro)
        ' The search runs before ShowDialog so the grid is already filled when the form appears.
        ' ShowDialog blocks until the form closes.
        Valida_Todo()
        Me.ShowDialog()
    End Sub
    '==============================================================================================================================
    Private Sub Valida_Todo()
        TxtError = ""
        HayError = False
        ww47a = New clInv47
        ww47a.I47Cia = SaguFact.FacDTMem.ww01a.I01Cia
        ' The currency flag is copied onto each new ww47a, so a fresh object keeps the current
        ' checkbox choice.
        If CheckUs.Checked = True Then
            ww47a.MnyUSD = True
            ww47a.MnyTxt = "USD "
        Else
            ww47a.MnyUSD = False
            ww47a.MnyTxt = "Bs. "
        End If

        ' Each step writes one filter field on ww47a. The search runs last so it sees all of them.
        If HayError = False Then Valida_Age()
        If HayError = False Then Valida_Div()
        If HayError = False Then Valida_Doc()
        If HayError = False Then Valida_Clt()
        If HayError = False Then Valida_Ven()
        If HayError = False Then Buscar_Inv47()
        Mostrar_Error()
    End Sub
    '==============================================================================================================================
    Private Sub Valida_Age()
        ' A non-numeric or zero entry leaves the filter at 0 and empties the box, so "0" shows as
        ' blank. Digits beyond Integer range make CInt throw an OverflowException. The next four
        ' methods follow the same pattern.
        ww47a.I47Age = 0
        If IsNumeric(TxtAge.Text) Then ww47a.I47Age = CInt(TxtAge.Text)
        If ww47a.I47Age = 0 Then TxtAge.Text = ""
    End Sub
    '==============================================================================================================================
    Private Sub Valida_Div()
        ww47a.I47Div = 0
        If IsNumeric(TxtDiv.Text) Then ww47a.I47Div = CInt(TxtDiv.Text)
        If ww47a.I47Div = 0 Then TxtDiv.Text = ""
    End Sub
    '==============================================================================================================================
    Private Sub Valida_Doc()
        ww47a.I47Doc = 0
        If IsNumeric(TxtDoc.Text) Then ww47a.I47Doc = CInt(TxtDoc.Text)
        If ww47a.I47Doc = 0 Then TxtDoc.Text = ""
    End Sub
    '==============================================================================================================================
    Private Sub Valida_Clt()
        ww47a.I47Clt = 0
        If IsNumeric(TxtClt.Text) Then ww47a.I47Clt = CInt(TxtClt.Text)
        If ww47a.I47Clt = 0 Then TxtClt.Text = ""
    End Sub
    '==============================================================================================================================
    Private Sub Valida_Ven()
        ww47a.I47Ven = 0
        If IsNumeric(TxtVen.Text) Then ww47a.I47Ven = CInt(TxtVen.Text)
        If ww47a.I47Ven = 0 Then TxtVen.Text = ""
    End Sub
    '==============================================================================================================================
    Private Sub Mostrar_Error()
        ' Only a non-empty message is shown. It is always cleared afterwards, so it does not
        ' reappear on the next call.
        If TxtError.Length > 0 Then
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        TxtError = ""
    End Sub
    '==============================================================================================================================
    Private Sub Buscar_Inv47()
        ' Called only after every filter field has been set. Dt47 is read right after this call.
        ww47a.LeeReg()
        ' Only designer columns appear, and Cambio_Moneda finds those columns by name.
        DGInv47.AutoGenerateColumns = False
        DGInv47.DataSource = ww47a.Dt47
        LblCanReg.Text = "Registros: " + CStr(ww47a.Dt47.Rows.Count)
        ' With no rows, Compute("Sum(...)") returns DBNull and CDec would throw, so the sums are
        ' set to zero instead.
        If ww47a.Dt47.Rows.Count < 1 Then
            wSubB = 0D : wImvB = 0D : wNetB = 0D
            wSubD = 0D : wImvD = 0D : wNetD = 0D
            Cambio_Moneda()
            Exit Sub
        End If
        ' An empty filter string makes Compute sum over every row of Dt47.
        wSubB = CDec(ww47a.Dt47.Compute("Sum(I47SubB)", ""))
        wImvB = CDec(ww47a.Dt47.Compute("Sum(I47Imv)", ""))
        wNetB = CDec(ww47a.Dt47.Compute("Sum(I47Net)", ""))
        wSubD = CDec(ww47a.Dt47.Compute("Sum(I47SubD)", ""))
        wImvD = CDec(ww47a.Dt47.Compute("Sum(I47ImvD)", ""))
        wNetD = CDec(ww47a.Dt47.Compute("Sum(I47NetD)", ""))
        Cambio_Moneda()
    End Sub
    '==============================================================================================================================
    Private Sub Cambio_Moneda()
        ' Columns and labels depend on a loaded ww47a.
        If ww47a Is Nothing Then Exit Sub
        ' All six amount columns are hidden first and then only the three for the chosen currency
        ' are shown. Checked shows the D columns with "$ " totals, so 1234.5 formats as "$
        ' 1,234.50" where the culture groups with commas.
        DGInv47.Columns("I47SubB").Visible = False
        DGInv47.Columns("I47Imv").Visible = False
        DGInv47.Columns("I47Net").Visible = False
        DGInv47.Columns("I47SubD").Visible = False
        DGInv47.Columns("I47ImvD").Visible = False
        DGInv47.Columns("I47NetD").Visible = False
        If CheckUs.Checked = True Then
            ww47a.MnyUSD = True
            ww47a.MnyTxt = "USD "
            DGInv47.Columns("I47SubD").Visible = True
            DGInv47.Columns("I47ImvD").Visible = True
            DGInv47.Columns("I47NetD").Visible = True
            LblBru.Text = "$ " + Format(wSubD, "N2")
            LblIva.Text = "$ " + Format(wImvD, "N2")
            LblNet.Text = "$ " + Format(wNetD, "N2")
        Else
            ww47a.MnyUSD = False
            ww47a.MnyTxt = "Bs. "
            DGInv47.Columns("I47SubB").Visible = True
            DGInv47.Columns("I47Imv").Visible = True
            DGInv47.Columns("I47Net").Visible = True
            LblBru.Text = "B " + Format(wSubB, "N2")
            LblIva.Text = "B " + Format(wImvB, "N2")
            LblNet.Text = "B " + Format(wNetB, "N2")
        End If
    End Sub
    '==============================================================================================================================
    Private Sub BuscarCliente()
        ' Opens the client lookup. A Nothing result means nothing was picked and the box is left
        ' unchanged.
        Dim X1 As New CC0106b
        X1.FactCC0106b("")
        If X1.RetornoCC0106b Is Nothing Then Exit Sub
        TxtClt.Text = CStr(X1.RetornoCC0106b.C01COD)
    End Sub
    '==============================================================================================================================
    Private Sub Ver_Documento(ByVal pAge As Integer, ByVal pDoc As Integer)
        ' Locates the clicked agency and document in the loaded table. If no match is found,
        ' nothing opens.
        ww47a.Ubicar_EnDt(pAge, pDoc)
        If ww47a.Existe = False Then Exit Sub
        Dim X1a As New IN4806a
        X1a.FactIn4806a(ww47a)
    End Sub
    '==============================================================================================================================
    Private Sub Eliminar_Documento(ByVal pAge As Integer, ByVal pDoc As Integer)
        ww47a.Ubicar_EnDt(pAge, pDoc)
        If ww47a.Existe = False Then Exit Sub
        ' Deletion is offered only when the record's I47Vcm date is earlier than I00Hoy. Otherwise
        ' the click does nothing and shows no message. The confirmation text goes through
        ' TxtError, and Valida_Todo clears TxtError first, so the text is not shown twice.
        If ww47a.I47Vcm < SaguFact.FacDTMem.ww00a.I00Hoy Then
            TxtError = "Seguro que quiere Eliminar la Cotizacion: " + ww47a.I47Doc.ToString + " de forma DEFINITIVA ? "
            Dim dr As DialogResult = MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If dr = DialogResult.No Then Exit Sub
            ww47a.EliminaReg()
            ' Reloads the grid and totals so the deleted row disappears.
            Valida_Todo()
        End If
    End Sub
    '==============================================================================================================================
    Private Sub BtnBuscar_Click(sender As Object, e As EventArgs) Handles BtnBuscar.Click
        ' The cursor signals that a possibly slow search is running.
        Me.Cursor = Cursors.WaitCursor
        Valida_Todo()
        Me.Cursor = Cursors.Default
    End Sub
    '==============================================================================================================================
    Private Sub SoloNumeros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtAge.KeyPress, TxtDiv.KeyPress, TxtDoc.KeyPress, TxtVen.KeyPress, TxtClt.KeyPress
        Dim Tecla As Char = e.KeyChar
        ' Backspace passes. Every other non-numeric key is dropped.
        If (Tecla >= "0"c AndAlso Tecla <= "9"c) Or Tecla = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    '==============================================================================================================================
    Private Sub DGInv47_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGInv47.CellClick
        ' Header clicks give a RowIndex of -1, and column 0 is ignored as well.
        If DGInv47.RowCount < 1 Then Exit Sub
        If e.RowIndex < 0 Then Exit Sub
        Dim wCol As Integer = e.ColumnIndex
        If wCol < 1 Then Exit Sub
        ' Names are trimmed and upper-cased, so the letter case used for the designer names does
        ' not matter.
        Dim NomCol As String = DGInv47.Columns(wCol).Name.Trim.ToUpper
        If NomCol = "BTNELI" Then
            ' Agency and document are taken from the current row, not from the clicked cell's
            ' value.
            Eliminar_Documento(CInt(DGInv47.CurrentRow.Cells("I47Age").Value), CInt(DGInv47.CurrentRow.Cells("I47Doc").Value))
        ElseIf NomCol = "BTNVER" Then
            Ver_Documento(CInt(DGInv47.CurrentRow.Cells("I47Age").Value), CInt(DGInv47.CurrentRow.Cells("I47Doc").Value))
        ElseIf NomCol = "BTNSEL" Then
            ' The company comes from the search filter, while agency, document and client come
            ' from the chosen row.
            Me.RetornoIN4706a = New RetornoIN4706a
            Me.RetornoIN4706a.I47Cia = ww47a.I47Cia
            Me.RetornoIN4706a.I47Age = CInt(DGInv47.CurrentRow.Cells("I47Age").Value)
            Me.RetornoIN4706a.I47Doc = CInt(DGInv47.CurrentRow.Cells("I47Doc").Value)
            Me.RetornoIN4706a.I47Clt = CInt(DGInv47.CurrentRow.Cells("I47Clt").Value)
            Me.Close()
        Else

        End If
    End Sub
    '==============================================================================================================================
    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
    '==============================================================================================================================
    Private Sub CheckUs_CheckedChanged(sender As Object, e As EventArgs) Handles CheckUs.CheckedChanged
        ' The checkbox can change before any search has created ww47a.
        If ww47a Is Nothing Then Exit Sub
        Cambio_Moneda()
    End Sub
    '==============================================================================================================================
    Private Sub BtnClt_Click(sender As Object, e As EventArgs) Handles BtnClt.Click
        ' The search reruns even when the lookup was cancelled, so it refreshes with whatever the
        ' client box now holds.
        BuscarCliente()
        Valida_Todo()
    End Sub
    '==============================================================================================================================
End Class
