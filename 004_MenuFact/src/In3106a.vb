' Lets a user filter and pick records: it copies the date range, agencies, queue and authorization
' numbers, document number, up to three three-digit transaction codes and client number into a
' clInv31 object, calls its LeeReg and shows the resulting Dt31h table in a grid. Three public
' entry points prefill the filters and then call Entrada_Comun, which searches once before showing
' the form modally. The shared ww31h object is rebuilt on each search and is also handed to the
' detail form. Choosing a row fills RetornoIn3106a, which the caller reads after the modal form
' closes.
Imports SaguClasses
Public Class In3106a
    '
    Public RetornoIn3106a As RetornoIn3106a = Nothing
    ' ====================================================================================================
    Dim ww31h As clInv31 = Nothing
    '
    Dim PrgTitulo As String = "Documentos de Mov. Interno de Productos"
    ''' <summary>
    ''' Each step in ValidaTodo runs only while HayError is False; it is reset to False at the start
    ''' of every search.
    ''' </summary>
    Dim HayError As Boolean
    Dim TxtError As String = ""
    Dim wDate As Date
    Dim wresp As DialogResult
    '
    Dim SavIde As Integer = 0
    ' ====================================================================================================
    Dim wrkFecha As Date = Date.Now
    '
    ' ****************************************************************************************************
    Public Sub Prg_In3106a()
        '
        Calcular_Fecha()
        '
        TxtAgeNro1.Text = SaguFact.FacDTMem.ww02a.I02Age
        '
        Entrada_Comun()
    End Sub
    ' ****************************************************************************************************
    Public Sub Prg_In3106b(ByVal pAge1 As Integer, ByVal pAge2 As Integer, ByVal pDocu As Integer, ByVal pTRn1 As Integer, ByVal pTRn2 As Integer, ByVal pTRn3 As Integer)
        '
        TxtAgeNro1.Text = pAge1
        TxtAgeNro2.Text = pAge2
        TxtDocNro.Text = pDocu
        '
        TxtTrnNro1.Text = pTRn1
        ' Numbers become text here, so a code such as 5 becomes "5". Valida_Trn_Move later treats
        ' any text that is not three characters long as empty and shifts the next box into its
        ' place.
        TxtTrnNro2.Text = pTRn2
        TxtTrnNro3.Text = pTRn3
        '
        Calcular_Fecha()
        Entrada_Comun()
        '
    End Sub
    ' ****************************************************************************************************
    Public Sub Prg_In3106a_Clt(ByVal pClt As Integer)
        '
        TxtCltNro.Text = pClt
        '
        wrkFecha = SaguFact.FacDTMem.ww00a.I00Hoy
        ' The client lookup sets a range of 40 years ending on the system day instead of calling
        ' Calcular_Fecha, so the current-month default does not apply.
        DateHasta.Value = wrkFecha
        DateDesde.Value = wrkFecha.AddYears(-40)
        Entrada_Comun()
        '
    End Sub
    ' ====================================================================================================
    Private Sub Entrada_Comun()
        ' Shows the form name, the operator's trimmed name and the operator's level in the title
        ' bar.
        Me.Text = Me.Name & "  Operador: " & SaguFact.SegSagu.Wp03a.P03aNombre.Trim & ", Nivel: " & SaguFact.SegSagu.Wp03a.P03aNIV
        LblCia.Text = SaguFact.FacDTMem.ww01a.I01Nom.Trim
        '
        ValidaTodo()
        ' The search runs before the form opens, so the grid is already filled. ShowDialog blocks
        ' until the form closes, and only then can the caller read RetornoIn3106a.
        Me.ShowDialog()
        '
    End Sub
    ' ====================================================================================================
    Private Sub Calcular_Fecha()
        '
        Dim n As Integer
        '
        wrkFecha = SaguFact.FacDTMem.ww00a.I00Hoy
        '
        DateDesde.MaxDate = wrkFecha
        ' Both pickers are capped at the system day I00Hoy, so neither can be set to a later date.
        DateHasta.MaxDate = wrkFecha
        '
        DateHasta.Value = wrkFecha
        '
        n = wrkFecha.Day
        ' Moves the start date back to the first of the month. For example, day 17 gives n = -16,
        ' and AddDays(-16) lands on day 1. Day 1 is left unchanged.
        If n > 1 Then
            n = (n - 1) * (-1)
            wrkFecha = wrkFecha.AddDays(n)
        End If
        '
        DateDesde.Value = wrkFecha
        '
    End Sub
    ' ****************************************************************************************************
    Private Sub ValidaTodo()
        '
        HayError = False
        TxtError = ""
        '
        Cursor = Cursors.WaitCursor
        '
        ww31h = New clInv31
        '
        If HayError = False Then
            ' The order matters. Dates and the second agency are set first so that a positive
            ' authorization or document number can blank them afterwards. Valida_Trn and
            ' Valida_Clt run later and set I31Trn and I31Clt again from their own boxes.
            Valida_Feh()
        End If
        '
        If HayError = False Then
            Valida_Age()
        End If
        '
        If HayError = False Then
            Valida_Aut()
        End If
        '
        If HayError = False Then
            Valida_Doc()
        End If
        '
        If HayError = False Then
            Valida_Trn()
        End If
        '
        If HayError = False Then
            Valida_Clt()
        End If
        '
        If HayError = False Then
            BuscarInv31()
        End If
        '
        MostrarError()
        '
        Cursor = Cursors.Default
        '
    End Sub
    ' ****************************************************************************************************
    Private Sub MostrarError()
        ' The only action here is to clear TxtError; nothing is displayed.
        TxtError = ""
    End Sub
    ' ====================================================================================================
    Private Sub Valida_Age()
        '
        ww31h.I31Age = 0
        If TxtAgeNro1.Text.Length > 0 Then
            ' The text goes into a numeric property by implicit conversion. The KeyPress handler
            ' limits typing in these boxes to digits and Backspace.
            ww31h.I31Age = TxtAgeNro1.Text
        End If
        '
        ww31h.I31Ag3 = 0
        If TxtAgeNro2.Text.Length > 0 Then
            ww31h.I31Ag3 = TxtAgeNro2.Text
        End If
        '
    End Sub
    ' ====================================================================================================
    Private Sub Valida_Aut()
        '
        ww31h.I31Que = 0
        If TxtQueNro.Text.Length > 0 Then
            ww31h.I31Que = TxtQueNro.Text
        End If
        '
        ww31h.I31Aut = 0
        ' A positive authorization number blanks the date range, second agency, document,
        ' transaction and client filters, but keeps I31Age and I31Que.
        If TxtAutNro.Text.Length > 0 Then
            ww31h.I31Aut = TxtAutNro.Text
        End If
        '
        If ww31h.I31Aut > 0 Then
            '
            ww31h.FechaDes = ""
            ww31h.FechaHas = ""
            ww31h.I31Ag3 = 0
            ww31h.I31Doc = 0
            ww31h.I31Trn = 0
            ww31h.I31Clt = 0
        End If
        '
    End Sub
    ' ====================================================================================================
    Private Sub Valida_Doc()
        '
        ww31h.I31Doc = 0
        If TxtDocNro.Text.Length > 0 Then
            ww31h.I31Doc = TxtDocNro.Text
        End If
        ' A positive document number keeps only I31Age. Because it runs after Valida_Aut, it also
        ' clears the queue and authorization numbers.
        If ww31h.I31Doc > 0 Then
            '
            ww31h.FechaDes = ""
            ww31h.FechaHas = ""
            ww31h.I31Ag3 = 0
            ww31h.I31Que = 0
            ww31h.I31Aut = 0
            ww31h.I31Trn = 0
            ww31h.I31Clt = 0
        End If
    End Sub
    ' ====================================================================================================
    Private Sub Valida_Trn()
        '
        Valida_Trn_Move()
        '
        ww31h.I31Trn = -1
        ' If the first box does not hold exactly three numeric characters, I31Trn is -1, while the
        ' second and third codes default to 0.
        ww31h.I05Trn2 = 0
        ww31h.I05Trn3 = 0
        '
        If TxtTrnNro1.Text.Length = 3 AndAlso IsNumeric(TxtTrnNro1.Text) Then
            ww31h.I31Trn = TxtTrnNro1.Text
        End If
        If TxtTrnNro2.Text.Length = 3 AndAlso IsNumeric(TxtTrnNro2.Text) Then
            ww31h.I05Trn2 = TxtTrnNro2.Text
        End If
        If TxtTrnNro3.Text.Length = 3 AndAlso IsNumeric(TxtTrnNro3.Text) Then
            ww31h.I05Trn3 = TxtTrnNro3.Text
        End If
    End Sub
    ' ====================================================================================================
    Private Sub Valida_Trn_Move()
        '
        If TxtTrnNro1.Text.Length = 3 Then
        Else
            ' Each slot is shifted only once. For example, boxes "", "101", "205" become "101",
            ' "205", "". Boxes "", "", "300" become "", "300", "", so the first box stays empty.
            TxtTrnNro1.Text = TxtTrnNro2.Text
            TxtTrnNro2.Text = TxtTrnNro3.Text
            TxtTrnNro3.Text = ""
        End If
        '
        If TxtTrnNro2.Text.Length = 3 Then
        Else
            TxtTrnNro2.Text = TxtTrnNro3.Text
            TxtTrnNro3.Text = ""
        End If
        '
        If TxtTrnNro3.Text.Length = 3 Then
        Else
            ' Any third value that is not three characters long is discarded.
            TxtTrnNro3.Text = ""
        End If
        '
    End Sub
    ' ====================================================================================================
    Private Sub Valida_Clt()
        '
        ww31h.I31Clt = 0
        If TxtCltNro.Text.Length > 0 Then
            ww31h.I31Clt = TxtCltNro.Text
        End If
    End Sub
    ' ====================================================================================================
    Private Sub Valida_Feh()
        '
        wrkFecha = DateDesde.Value.Date
        ' Dates are written as yyyy-MM-dd, so an ordinary string comparison orders them the same
        ' way as the dates themselves.
        ww31h.FechaDes = String.Format("{0:yyyy-MM-dd}", wrkFecha)
        '
        wrkFecha = DateHasta.Value.Date
        ww31h.FechaHas = String.Format("{0:yyyy-MM-dd}", wrkFecha)
        '
        If ww31h.FechaDes > ww31h.FechaHas Then
            ' If the start date is after the end date, the end date is raised to match it, which
            ' makes the range a single day.
            ww31h.FechaHas = ww31h.FechaDes
        End If
        '
    End Sub
    ' ==========================================================================================================================
    Private Sub BuscarInv31()
        '
        ww31h.LeeReg()
        '
        DGInv31.AutoGenerateColumns = False
        ' With column generation off, the grid shows only its designer columns, and these must
        ' bind to names in Dt31h.
        DGInv31.DataSource = ww31h.Dt31h
        '
        LblCanReg.Text = "Registros: " & ww31h.Dt31h.Rows.Count
        '
    End Sub
    ' ====================================================================================================
    Private Sub Ver_Detella(ByVal pIde As Integer)
        '
        ww31h.Ubicar_En_Dt(pIde)
        ' Ubicar_En_Dt sets Existe. If the ID is not found in the table, nothing happens.
        If ww31h.Existe = False Then
            Exit Sub
        End If
        '
        Visible = False
        ' This form is hidden while In3105a_Cla works with the same ww31h object, and it is shown
        ' again once that call returns.
        Cursor = Cursors.WaitCursor
        '
        Dim wfrm As New In3105a()
        '
        wfrm.In3105a_Cla(ww31h)
        '
        Cursor = Cursors.Default
        Visible = True
        '
    End Sub
    ' ====================================================================================================
    Private Sub SoloNumeros_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles TxtAutNro.KeyPress, TxtAgeNro1.KeyPress, TxtAgeNro2.KeyPress, TxtDocNro.KeyPress, TxtQueNro.KeyPress, TxtCltNro.KeyPress
        '
        Dim caracter As Char = e.KeyChar
        '
        If (caracter >= "0"c AndAlso caracter <= "9"c) Or caracter = ChrW(Keys.Back) Then
            ' Digits and Backspace are allowed through. Setting Handled to True blocks every other
            ' key.
            e.Handled = False
        Else
            e.Handled = True
        End If
        '
    End Sub
    ' ====================================================================================================
    Private Sub BtnItems_Click(sender As Object, e As EventArgs)
        '
        Dim wP30e As Integer = 0
        Dim wP30s As String = " "
        '
        Dim wP31d As Integer = 0
        Dim wP31s As String = " "
        '
        Dim wc00d As Integer = 0
        Dim wc00s As Integer = 0
        '
        Dim wEntIde As Integer = 0
        Dim wSalIde As Integer = 0
        '
        Dim wfrm As New In3206c2
        '
        If DGInv31.CurrentRow.Index < 0 Then
            Exit Sub
        End If
        '
    End Sub
    ' ====================================================================================================
    Private Sub DgInv31_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGInv31.CellClick
        ' Clicks on the header row have a RowIndex below zero and are ignored.
        If e.RowIndex < 0 Then Exit Sub
        '
        Dim wind As Integer
        Dim wNomCol As String
        '
        If DGInv31.Rows.Count < 1 Then
            Exit Sub
        End If
        If DGInv31.CurrentRow.Index < 0 Then
            Exit Sub
        End If
        '
        wind = e.ColumnIndex
        If wind < 0 Then
            Exit Sub
        End If
        '
        wNomCol = DGInv31.Columns.Item(wind).Name.Trim.ToUpper
        '
        If wNomCol = "BTNSEL" Then
            '
            RetornoIn3106a = New RetornoIn3106a
            ' Selecting a row stores its I31IDER and closes the form. If the user leaves with
            ' BtnSalir instead, RetornoIn3106a stays Nothing.
            RetornoIn3106a.I31IDER = DGInv31.CurrentRow.DataBoundItem("I31IDER")
            '
            Me.Close()
            Exit Sub
        End If
        '
        If wNomCol = "BTNVER" Then
            ' The row's I31IDER is kept in SavIde and passed to Ver_Detella to open the detail
            ' view.
            SavIde = DGInv31.CurrentRow.DataBoundItem("I31IDER")
            Ver_Detella(SavIde)
            Exit Sub
        End If
        '
    End Sub
    ' ==========================================================================================================================
    Private Sub BtnBuscar_Click(sender As Object, e As EventArgs) Handles BtnBuscar.Click
        '
        ValidaTodo()
        '
    End Sub
    ' ==========================================================================================================================
    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        '
        Me.Close()
        '
    End Sub
End Class
