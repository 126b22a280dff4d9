''' <summary>
''' Shows a modal list of per-client document summaries, filtered by agency, by client code or name,
''' and by document kind, with totals of the two balance columns and of the document count.
''' PrgCC1406a sets the captions, seeds the agency box and runs a first search before showing the
''' form. Every filter change goes through Ejecuta_Buscar, which re-reads the text boxes into wAge
''' and wClt before Buscar_Saldos loads a clClt14 table into the grid. A row button either opens
''' CC1406b for that client while this form is hidden, or fills RetornoCC1406a and closes the form.
''' </summary>
Public Class CC1406a
    ''' <summary>
    ''' Stays Nothing unless a row's select button was clicked, so callers can check it after
    ''' PrgCC1406a returns.
    ''' </summary>
    Public RetornoCC1406a As RetornoCC1406a = Nothing
    '
    Dim ww14a As clClt14 = Nothing
    '
    Dim wCia As Integer = 0
    Dim wAge As Integer = 0
    Dim wClt As Integer = 0
    '
    Dim wMonBs As Decimal = 0
    Dim wMonUs As Decimal = 0
    Dim wCanFa As Integer = 0
    '
    Dim wQueVer As Integer = 0 ' 0=Todas, 1=Solo Ventas, 2=Solo Devolucion, 3=Solo NC/ND
    '
    Dim wrkDate As Date = LanmedexFact.FacDTMem.ww00a.I00Hoy
    '
    Public Sub PrgCC1406a(pCia As Integer, pAge As Integer)
        '
        Text = Text & ",  Operador: " & LanmedexFact.SegLanmedex.Wp03a.P03aNombre.Trim & ", Nivel:" & LanmedexFact.SegLanmedex.Wp03a.P03aNIV
        LblTit.Text = "Resumen de Documentos NUEVOS en Proceso Diario al: " & String.Format("{0:dd-MMM-yyyy}", wrkDate) & vbCrLf & LanmedexFact.FacDTMem.ww01a.I01Nom.Trim
        '
        wCia = pCia
        Val_Cia()
        '
        TxtAge.Text = pAge
        '
        TxtClt.Text = ""
        '
        Ejecuta_Buscar()
        ' The search runs before ShowDialog so the grid is already filled when the form appears.
        Me.ShowDialog()
        '
    End Sub
    '
    Private Sub Buscar_Saldos(pCia As Integer, pAge As Integer, pClt As Integer)
        '
        Me.Cursor = Cursors.WaitCursor
        '
        ww14a = New clClt14
        '
        ww14a.wQueVer = wQueVer
        ' When a client code is given, Val_Clt has already blanked this name filter.
        ww14a.wQueNom = TxtNombre.Text
        '
        ww14a.Lee_Resumen_Por_Cliente(pCia, pAge, pClt)
        '
        DGClt14.AutoGenerateColumns = False
        ' Autogeneration is off, so only the designer's columns are shown.
        DGClt14.DataSource = ww14a.Dt14
        '
        LblCanReg.Text = "Registros: " & ww14a.Dt14.Rows.Count
        '
        wMonBs = 0
        ' Reset first so that an empty result shows zero totals.
        wMonUs = 0
        wCanFa = 0
        '
        If ww14a.Dt14.Rows.Count > 0 Then
            '
            wMonBs = ww14a.Dt14.Compute("sum(C14SalBs)", "")
            wMonUs = ww14a.Dt14.Compute("sum(C14SalUs)", "")
            wCanFa = ww14a.Dt14.Compute("sum(CanFac)", "")
            '
        End If
        '
        LblSaldoBs.Text = Format(wMonBs, "N2")
        LblSaldoUs.Text = Format(wMonUs, "N2")
        LblCanDoc.Text = Format(wCanFa, "N0")
        '
        Me.Cursor = Cursors.Default
        '
    End Sub
    '
    Private Sub Ejecuta_Buscar()
        '
        Val_Age()
        ' Both validators must run first so that wAge and wClt reflect the current text boxes.
        Val_Clt()
        Buscar_Saldos(wCia, wAge, wClt)
        '
    End Sub
    '
    Private Sub Val_Cia()
        If wCia <> LanmedexFact.FacDTMem.ww01a.I01Cia Then
        End If
    End Sub
    '
    Private Sub Val_Age()
        wAge = 0
        ' A blank or unparsable entry leaves wAge at 0, and the box is then blanked so a 0 is
        ' never shown.
        If TxtAge.Text.Length > 0 Then Integer.TryParse(TxtAge.Text, wAge)
        If wAge = 0 Then TxtAge.Text = ""
    End Sub
    '
    Private Sub Val_Clt()
        '
        wClt = 0
        ' A positive code wins over the name: the name box is cleared. Otherwise the code box is
        ' cleared and the name is normalized, e.g. " perez " becomes "PEREZ".
        If TxtClt.Text.Length > 0 Then Integer.TryParse(TxtClt.Text, wClt)
        '
        If wClt > 0 Then
            TxtNombre.Text = "" : Exit Sub
        End If
        '
        TxtClt.Text = ""
        TxtNombre.Text = TxtNombre.Text.Trim.ToUpper
        '
    End Sub
    '
    Private Sub Ver_Facturas()
        '
        Me.Visible = False
        '
        Dim wCC1406b As New CC1406b
        ' The form is hidden for the duration of this call and shown again when it returns.
        wCC1406b.PrgCC1406b(wCia, wAge, wClt, " ")
        '
        Me.Visible = True
        '
    End Sub
    '
    Private Sub SoloNumeros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtClt.KeyPress, TxtAge.KeyPress
        Dim Teclas As Integer = AscW(e.KeyChar)
        ' Only digits and backspace reach the text box.
        If (e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c) Or Teclas = Keys.Back Then e.Handled = False Else e.Handled = True
    End Sub
    '
    Private Sub VerTodas_Click(sender As Object, e As EventArgs) Handles RdTodos.Click
        ' wQueVer is set before the search because Buscar_Saldos copies it into clClt14.
        wQueVer = 0 : Ejecuta_Buscar()
    End Sub
    '
    Private Sub VerVentas_Click(sender As Object, e As EventArgs) Handles RdVentas.Click
        wQueVer = 1 : Ejecuta_Buscar()
    End Sub
    '
    Private Sub VerDevol_Click(sender As Object, e As EventArgs) Handles RdDevol.Click
        wQueVer = 2 : Ejecuta_Buscar()
    End Sub
    '
    Private Sub VerNotas_Click(sender As Object, e As EventArgs) Handles RdNotas.Click
        wQueVer = 3 : Ejecuta_Buscar()
    End Sub


    Private Sub DgClt14_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGClt14.CellClick
        '
        If DGClt14.RowCount > 0 Then
            '
            Dim cIdx As Integer = e.ColumnIndex
            ' Clicks on column 0 and on the header row (index -1) are ignored.
            If cIdx > 0 AndAlso e.RowIndex >= 0 Then
                '
                Dim wCol As String = DGClt14.Columns(cIdx).Name.Trim.ToUpper
                If wCol = "BTNVER" Then
                    ' wCia keeps this row's value for later searches, while wAge and wClt are
                    ' re-read from the boxes at the next search.
                    wCia = DGClt14.CurrentRow.DataBoundItem("C14Cia")
                    wAge = DGClt14.CurrentRow.DataBoundItem("C14Age")
                    wClt = DGClt14.CurrentRow.DataBoundItem("C14Clt")
                    Ver_Facturas()
                    Exit Sub
                ElseIf wCol = "BTNSEL" Then
                    ' Closing after filling the return ends ShowDialog in PrgCC1406a.
                    RetornoCC1406a = New RetornoCC1406a
                    RetornoCC1406a.C14Age = DGClt14.CurrentRow.DataBoundItem("C14Age")
                    RetornoCC1406a.C14Clt = DGClt14.CurrentRow.DataBoundItem("C14Clt")
                    RetornoCC1406a.C01NAM = DGClt14.CurrentRow.DataBoundItem("C01Nam")
                    Me.Close()
                Else
                    Exit Sub
                End If
            Else
                Exit Sub
            End If
        Else
            Exit Sub
        End If
        '
    End Sub
    '
    Private Sub BtnClt_Click(sender As Object, e As EventArgs) Handles BtnClt.Click
        '
        TxtClt.Text = ""
        '
        Dim wCC0106b As New CC0106b
        wCC0106b.FactCC0106b(" ")
        ' No result means the lookup was abandoned, and the client box stays blank.
        If wCC0106b.RetornoCC0106b Is Nothing Then Exit Sub
        '
        TxtClt.Text = wCC0106b.RetornoCC0106b.C01COD
        '
        Ejecuta_Buscar()
    End Sub
    '
    Private Sub BtnRef_Click(sender As Object, e As EventArgs) Handles BtnRef.Click
        '
        Ejecuta_Buscar()
        '
    End Sub

    ''' <summary>
    ''' Closing here leaves RetornoCC1406a as Nothing unless a row was selected earlier.
    ''' </summary>
    Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub

End Class
