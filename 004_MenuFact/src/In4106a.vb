' Searches internal product movement documents and lists them in a grid, where the user can pick
' one, open it or delete it. Both entry points fill the filter boxes and call Entrada_Comun, which
' sets the default date range, runs a first search and then shows the form modally. Each search
' builds a new clInv41, copies the boxes into it through the validators in a fixed order, and
' binds its Dt41h table to the grid. A pick is handed back through RetornoIn4106a.
Imports SaguFact

Public Class In4106a
    ''' <summary>
    ''' Stays Nothing unless a row's select button is clicked, so the caller can test it after
    ''' ShowDialog returns to tell a pick from a plain close.
    ''' </summary>
    Public RetornoIn4106a As RetornoIn4106a = Nothing

#Region "    Variables"

    ''' <summary>
    ''' Holds both the search filters and the result table; it is replaced on every search, so view
    ''' and delete act on the rows of the last search.
    ''' </summary>
    Private ww41h As clInv41 = Nothing
    Private PrgTitulo As String = "Documentos de Mov. Interno de Productos"
    Private HayError As Boolean
    Private TxtError As String = ""
    Private wDate As Date
    Private wresp As DialogResult
    ''' <summary>
    ''' SavIde to SavDoc keep the keys of the row last clicked for view or delete; only SavIde and
    ''' SavDoc are passed on.
    ''' </summary>
    Private SavIde As Integer = 0
    Private SavAge As Integer = 0
    Private SavQue As Integer = 0
    Private SavAut As Integer = 0
    Private SavDoc As Integer = 0
    Private wrkFecha As Date = DateTime.Now
#End Region

#Region "    Procesos Basicos "
    Public Sub Prg_In4106a()
        TxtAgeNro1.Text = FacDTMem.ww02a.I02Age
        Entrada_Comun()
    End Sub

    ''' <summary>
    ''' Fills the filters from the caller; the integers go into the Text properties by implicit
    ''' conversion before the common entry runs.
    ''' </summary>
    Public Sub Prg_In4106b(pAge1 As Integer, pAge2 As Integer, pDocu As Integer, pTRn1 As Integer, pTRn2 As Integer, pTRn3 As Integer)
        TxtAgeNro1.Text = pAge1
        TxtAgeNro2.Text = pAge2
        TxtDocNro.Text = pDocu
        TxtTrnNro1.Text = pTRn1
        TxtTrnNro2.Text = pTRn2
        TxtTrnNro3.Text = pTRn3
        Entrada_Comun()
    End Sub

    Private Sub Entrada_Comun()
        Me.Text = Me.Name & "  Operador: " & SegSagu.Wp03a.P03aNombre.Trim & ", Nivel: " & SegSagu.Wp03a.P03aNIV
        LblCia.Text = FacDTMem.ww01a.I01Nom.Trim
        wrkFecha = FacDTMem.ww00a.I00Hoy
        ' MaxDate is set before Value so neither picker can go past the business date I00Hoy.
        DateDesde.MaxDate = wrkFecha
        DateHasta.MaxDate = wrkFecha
        '
        DateHasta.Value = wrkFecha
        ' Moves back to the first day of the month: on the 15th, wrkDif becomes -14 and the date
        ' lands on the 1st; on the 1st nothing moves. The start is then taken one more year back.
        Dim wrkDif As Integer = wrkFecha.Day
        If wrkDif > 1 Then
            wrkDif = (wrkDif - 1) * -1
            wrkFecha = wrkFecha.AddDays(wrkDif)
        End If
        wrkFecha = wrkFecha.AddYears(-1)
        DateDesde.Value = wrkFecha

        '============== Valida y Busca =============
        ValidaTodo()
        '
        'And to Finish
        Me.ShowDialog()
    End Sub


    ''' <summary>
    ''' The order matters: dates are stored first so that a nonzero authorization or document can
    ''' blank them, and Valida_Doc runs after Valida_Aut so a document number drops an authorization
    ''' already stored.
    ''' </summary>
    Private Sub ValidaTodo()
        HayError = False
        TxtError = ""
        Me.Cursor = Cursors.WaitCursor
        '
        ww41h = New clInv41
        '
        If HayError = False Then
            Valida_Feh()
        End If
        If HayError = False Then
            Valida_Age()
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
            BuscarInv41()
        End If
        '
        MostrarError()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub MostrarError()
        TxtError = ""
    End Sub

    Private Sub Valida_Age()
        ww41h.I41Age = 0
        ' The length test skips the conversion of an empty box, and a value of 0 empties the box
        ' again, so 0 and blank mean the same.
        If TxtAgeNro1.Text.Length > 0 Then
            ww41h.I41Age = TxtAgeNro1.Text
        End If
        If ww41h.I41Age = 0 Then TxtAgeNro1.Text = ""
        '
        ww41h.I41Ag3 = 0
        If TxtAgeNro2.Text.Length > 0 Then
            ww41h.I41Ag3 = TxtAgeNro2.Text
        End If
        If ww41h.I41Ag3 = 0 Then TxtAgeNro2.Text = ""
    End Sub

    Private Sub Valida_Aut()
        ww41h.I41Que = 0
        ww41h.I41Aut = 0
        If TxtAutNro.Text.Length > 0 Then
            ww41h.I41Aut = TxtAutNro.Text
        End If
        ' With an authorization number the stored date range and second agency are dropped, so
        ' they do not narrow that search; the first agency is kept.
        If ww41h.I41Aut > 0 Then
            ww41h.FechaDes = ""
            ww41h.FechaHas = ""
            ww41h.I41Ag3 = 0
            ww41h.I41Doc = 0
            ww41h.I41Trn = 0
            ww41h.I41Clt = 0
        Else
            TxtAutNro.Text = ""
        End If
    End Sub

    Private Sub Valida_Doc()
        ww41h.I41Doc = 0
        If TxtDocNro.Text.Length > 0 Then
            ww41h.I41Doc = TxtDocNro.Text
        End If
        ' A document number drops the dates, the second agency and any authorization just stored
        ' by Valida_Aut.
        If ww41h.I41Doc > 0 Then
            ww41h.FechaDes = ""
            ww41h.FechaHas = ""
            ww41h.I41Ag3 = 0
            ww41h.I41Que = 0
            ww41h.I41Aut = 0
            ww41h.I41Trn = 0
            ww41h.I41Clt = 0
        Else
            TxtDocNro.Text = ""
        End If
    End Sub

    Private Sub Valida_Trn()
        ' Codes are packed to the left before they are read, and only codes of exactly three
        ' digits count. With boxes blank, 105 and 2, the first step gives 105, 2 and blank, the
        ' second clears the one-digit code, and only I41Trn gets 105.
        Valida_Trn_Move()
        'update codigos transaccion
        ww41h.I41Trn = 0
        ww41h.I05Trn2 = 0
        ww41h.I05Trn3 = 0
        't1
        If TxtTrnNro1.Text.Length = 3 Then
            ww41h.I41Trn = TxtTrnNro1.Text
        End If
        't2
        If TxtTrnNro2.Text.Length = 3 Then
            ww41h.I05Trn2 = TxtTrnNro2.Text
        End If
        't3
        If TxtTrnNro3.Text.Length = 3 Then
            ww41h.I05Trn3 = TxtTrnNro3.Text
        End If
    End Sub

    Private Sub Valida_Trn_Move()
        If TxtTrnNro1.Text.Length <> 3 Then
            TxtTrnNro1.Text = TxtTrnNro2.Text
            TxtTrnNro2.Text = TxtTrnNro3.Text
            TxtTrnNro3.Text = ""
        End If
        If TxtTrnNro2.Text.Length <> 3 Then
            TxtTrnNro2.Text = TxtTrnNro3.Text
            TxtTrnNro3.Text = ""
        End If
        If TxtTrnNro3.Text.Length <> 3 Then
            TxtTrnNro3.Text = ""
        End If
    End Sub

    Private Sub Valida_Clt()
        ww41h.I41Clt = 0
        If TxtCltNro.Text.Length > 0 Then
            ww41h.I41Clt = TxtCltNro.Text
        End If
        If ww41h.I41Clt = 0 Then TxtCltNro.Text = ""
    End Sub

    Private Sub Valida_Feh()
        wrkFecha = DateDesde.Value.Date
        ww41h.FechaDes = String.Format("{0:yyyy-MM-dd}", wrkFecha)
        wrkFecha = DateHasta.Value.Date
        ww41h.FechaHas = String.Format("{0:yyyy-MM-dd}", wrkFecha)
        ' The yyyy-MM-dd text sorts the same way as the dates it holds, so the string test is a
        ' date test; a start after the end becomes a one-day range.
        If ww41h.FechaDes > ww41h.FechaHas Then
            ww41h.FechaHas = ww41h.FechaDes
        End If
    End Sub

    Private Sub BuscarInv41()
        ww41h.Lee_Reg41()
        '
        DGInv41.AutoGenerateColumns = False
        DGInv41.DataSource = ww41h.Dt41h
        LblCanReg.Text = "Registros: " & ww41h.Dt41h.Rows.Count
    End Sub

    Private Sub Ver_Documento(pIde As Integer, pDoc As Integer)
        ' Ubicar_En_Dt finds the row by id and document and sets Existe. This form is hidden while
        ' In4105a shows the found document.
        ww41h.Ubicar_En_Dt(pIde, pDoc)
        If ww41h.Existe = False Then Exit Sub
        '
        Me.Visible = False
        '
        Me.Cursor = Cursors.WaitCursor
        Dim MyVerDoc As New In4105a
        MyVerDoc.In4105a_Cla(ww41h)
        Me.Cursor = Cursors.Default
        '
        Me.Visible = True
    End Sub

    Private Sub Eli_Documento(pIde As Integer, pDoc As Integer)
        ww41h.Ubicar_En_Dt(pIde, pDoc)
        If ww41h.Existe = False Then Exit Sub
        '
        TxtError = "Esta seguro que quiere ELIMINAR El Documento: " & ww41h.I41Doc & " ? "
        wresp = MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        TxtError = ""
        If wresp = Windows.Forms.DialogResult.No Then Exit Sub
        '
        Me.Cursor = Cursors.WaitCursor
        ' After the delete, ValidaTodo rebuilds the filters from the boxes and searches again, so
        ' the grid drops the deleted row.
        ww41h.EliminaReg()
        Me.Cursor = Cursors.Default
        '
        ValidaTodo()
    End Sub


#End Region

#Region "    Procedimientos para el Texto"
    ''' <summary>
    ''' Keeps typed input to digits and backspace, so the validators that turn box text into numbers
    ''' get digits.
    ''' </summary>
    Private Sub SoloNumeros_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtDocNro.KeyPress, TxtTrnNro3.KeyPress, TxtTrnNro2.KeyPress, TxtTrnNro1.KeyPress, TxtAutNro.KeyPress, TxtAgeNro2.KeyPress, TxtCltNro.KeyPress, TxtAgeNro1.KeyPress
        Dim wrkChar As Char = e.KeyChar
        If (wrkChar >= "0"c AndAlso wrkChar <= "9"c) Or wrkChar = ControlChars.Back Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
#End Region

#Region "    Grabar Cambios"

#End Region

#Region "    Grilla"
    Private Sub DgInv41_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGInv41.CellClick
        ' Clicks on the header row or row headers give index -1 and are ignored.
        If DGInv41.Rows.Count < 1 Then Exit Sub
        If DGInv41.CurrentRow.Index < 0 Then Exit Sub
        If e.RowIndex < 0 Then Exit Sub
        '
        Dim X_Col As Integer = e.ColumnIndex
        If X_Col < 0 Then
            Exit Sub
        End If
        '
        Dim Wrk_Col As String = DGInv41.Columns(X_Col).Name.Trim.ToUpper
        '
        If Wrk_Col = "BTNSEL" Then
            ' Returns only the picked row's I41IDER and closes the dialog, which ends the
            ' ShowDialog call in Entrada_Comun.
            RetornoIn4106a = New RetornoIn4106a
            RetornoIn4106a.I41IDER = DGInv41.CurrentRow.DataBoundItem("I41IDER")
            Me.Close()
            Exit Sub
        End If
        '
        'Ver Documento
        If Wrk_Col = "BTNVER" Then
            SavIde = DGInv41.CurrentRow.DataBoundItem("I41IDER")
            SavAge = DGInv41.CurrentRow.DataBoundItem("I41Age")
            SavQue = DGInv41.CurrentRow.DataBoundItem("I41Que")
            SavAut = DGInv41.CurrentRow.DataBoundItem("I41Aut")
            SavDoc = DGInv41.CurrentRow.DataBoundItem("I41Doc")
            Ver_Documento(SavIde, SavDoc)
            Exit Sub
        End If
        '
        'Eliminar Documento BtnEli
        If Wrk_Col = "BTNELI" Then
            SavIde = DGInv41.CurrentRow.DataBoundItem("I41IDER")
            SavAge = DGInv41.CurrentRow.DataBoundItem("I41Age")
            SavQue = DGInv41.CurrentRow.DataBoundItem("I41Que")
            SavAut = DGInv41.CurrentRow.DataBoundItem("I41Aut")
            SavDoc = DGInv41.CurrentRow.DataBoundItem("I41Doc")
            Eli_Documento(SavIde, SavDoc)
            Exit Sub
        End If
    End Sub

    Private Sub DgInv41_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DGInv41.CellFormatting
        Dim Wrk_Col As String = DGInv41.Columns(e.ColumnIndex).Name.Trim.ToUpper
        '
        If Wrk_Col = "I41ERR" Then
            ' A null code is read as 0. The text is cleared so the cell shows only a color: 1 red,
            ' 2 orange, 3 yellow, 6 pink, 7 yellow-green, above 7 black; 0, 4, 5 and negatives
            ' keep the default color.
            If IsDBNull(e.Value) Then
                e.Value = "0"
            End If
            Dim wrkCod As Integer = CInt(CStr(e.Value))
            e.Value = ""
            If wrkCod = 1 Then
                e.CellStyle.BackColor = Color.Red
            End If
            If wrkCod = 2 Then
                e.CellStyle.BackColor = Color.Orange
            End If
            If wrkCod = 3 Then
                e.CellStyle.BackColor = Color.Yellow
            End If
            If wrkCod = 6 Then
                e.CellStyle.BackColor = Color.Pink
            End If
            If wrkCod = 7 Then
                e.CellStyle.BackColor = Color.YellowGreen
            End If
            If wrkCod > 7 Then
                e.CellStyle.BackColor = Color.Black
            End If
            Exit Sub
        End If
        '
    End Sub
#End Region

    Private Sub Btn3106_Click(sender As Object, e As EventArgs) Handles Btn3106.Click
        ' Only the agency, document and transaction filters are read again from the boxes; they
        ' are passed to the history form In3106a, and this form is hidden while that form is open.
        Valida_Age()
        Valida_Doc()
        Valida_Trn()
        '
        Me.Visible = False
        Me.Cursor = Cursors.WaitCursor
        Dim MyHistorico As New In3106a
        MyHistorico.Prg_In3106b(ww41h.I41Age, ww41h.I41Ag3, ww41h.I41Doc, CInt(ww41h.I41Trn), ww41h.I05Trn2, ww41h.I05Trn3)
        Me.Cursor = Cursors.Default
        Me.Visible = True
    End Sub

    Private Sub BtnBuscar_Click(sender As Object, e As EventArgs) Handles BtnBuscar.Click
        ValidaTodo()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
