''' <summary>
''' Shows a modal list of time-unavailable records for a date range, optionally narrowed to one
''' attendant and one application type, and lets the operator change a record's status or delete it
''' from grid buttons. PrgGe1901K2 sets the dates and the attendant filter, then Comun opens the
''' form. Nearly every user action ends in ValidaTodo, which checks the dates, resolves the
''' attendant code with a ClGes10 lookup, and reloads the grid and totals through wg19B. wg19B is
''' rebuilt on each ValidaTodo and also carries the clicked row's key to ModificarBlk and
''' EliminarBlk. UsaAutoComplete stops the name box from starting a lookup when the code itself sets
''' the box's text.
''' </summary>
Public Class Ge1901k2
    Private wg10 As ClGes10 = Nothing
    ''' <summary>
    ''' Rebuilt by every ValidaTodo; holds the filter fields, the table bound to the grid and the
    ''' key of the last clicked row.
    ''' </summary>
    Private wg19B As ClGes19Blk = Nothing
    Private Dw() As DataRow
    Private Dr As DataRow
    Private PrgTitulo As String = "Attendants Time Unavailable. Today's date: "
    Private TxtError As String
    Private HayError As Boolean = False
    ''' <summary>
    ''' When False, the next TextChanged of the name box skips its lookup once; the handler sets it
    ''' back to True at its end.
    ''' </summary>
    Private UsaAutoComplete As Boolean = True
    Private SavIde As Integer = 0
    Private SavAtt As Integer = 0
    Private QueMostrar As Integer = 0
    ''' <summary>
    ''' Both date pickers start at this working date from shared memory, not at the system clock.
    ''' </summary>
    Private wrkDate As Date = LanmedexComun.ClinDTMem.wg00.G00Hoy
    ''' <summary>
    ''' Returns "Ok" only after the dialog closes, because Comun blocks in ShowDialog.
    ''' </summary>
    Public Function PrgGe1901K2(ByRef pAtt As Integer) As String
        SavAtt = pAtt
        DTPDesde.Value = wrkDate
        DTPHasta.Value = wrkDate
        ' Operators of level 3 or more are held to one attendant. With no code passed in they get
        ' their own P03cCod, and both attendant boxes and the directory button are disabled so
        ' they cannot change the filter.
        If LanmedexComun.SegLanmedex.Wp03a.P03aNIV < 3 Then
        Else
            If SavAtt = 0 Then
                SavAtt = LanmedexComun.SegLanmedex.Wp03a.P03cCod
            End If
            TxtCodAtt.Enabled = False
            BoxNamApeAtt.Enabled = False
            BtnDirAtt.Enabled = False
        End If
        ' A code of 0 leaves the box empty, so ValidaAttendant keeps G19Att at 0 and no attendant
        ' filter applies.
        If SavAtt > 0 Then
            TxtCodAtt.Text = SavAtt
        End If
        Comun()
        Return "Ok"
    End Function
    Private Sub Comun()
        Me.Text = Me.Name + ",  Operator: " + LanmedexComun.SegLanmedex.Wp03a.P03aNombre.Trim + ", Level: " & LanmedexComun.SegLanmedex.Wp03a.P03aNIV
        LblTitulo.Text = PrgTitulo + (String.Format("{0:MMM-dd-yyyy}", wrkDate)) + vbCrLf + "Modify the status of your records from Pending to Confirmed. "
        ' Changing the index raises SelectedIndexChanged, which runs ValidaTodo and fills the grid
        ' before the form is shown.
        ComboCualApp.SelectedIndex = QueMostrar
        CargarAutoCompletar()
        Me.ShowDialog()
    End Sub
    Private Sub CargarAutoCompletar()
        ' Suggestions come from the shared name list; BoxNamApeAtt_TextChanged parses a chosen
        ' entry back into a code.
        BoxNamApeAtt.AutoCompleteMode = AutoCompleteMode.Suggest
        BoxNamApeAtt.AutoCompleteCustomSource = ClinDTMem.ACG11NamApe
    End Sub
    Private Sub Eliminar_Obsoletos()
        wg19B = New ClGes19Blk
        wg19B.EliminarObsoletos()
    End Sub
    ''' <summary>
    ''' The steps run in order, and each is skipped once HayError is set. Only ValidaAttendant sets
    ''' it, so an unknown code leaves the grid as it was.
    ''' </summary>
    Private Sub ValidaTodo()
        HayError = False
        TxtError = ""
        Me.Cursor = Cursors.WaitCursor
        wg19B = New ClGes19Blk
        If HayError = False Then
            ValidaDate()
        End If
        If HayError = False Then
            ValidaAttendant()
        End If
        If HayError = False Then
            CargarDt19B()

        End If
        ' Runs on success too, so an old message is cleared and the label colour is reset.
        MostrarError()
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub MostrarError()
        LblMsg.Text = TxtError
        If HayError = True Then
            LblMsg.BackColor = Color.Maroon
        Else
            LblMsg.BackColor = LblTitulo.BackColor
        End If
        ' Only the text is cleared here; HayError keeps its value until the next ValidaTodo.
        TxtError = ""
    End Sub
    Private Sub CargarDt19B()
        ' The attendant column is shown only when no attendant was resolved (G19Att is 0).
        DgG19.Columns("G19Att").Visible = False
        If wg19B.G19Att = 0 Then
            DgG19.Columns("G19Att").Visible = True
        End If
        wg19B.G19Cia = ClinDTMem.wg01.G01CIA
        ' The first two characters of the chosen combo item become the application-type filter.
        wg19B.wCualApp = ComboCualApp.SelectedItem.substring(0, 2)
        wg19B.Lee_Blk()
        If wg19B.Dt19Blk.Rows.Count > 0 Then
            wg19B.Ubicar_Clash(wg19B.Dt19Blk)
        End If

        DgG19.AutoGenerateColumns = False
        DgG19.DataSource = wg19B.Dt19Blk
        LblCanReg.Text = "Selected: " & wg19B.Dt19Blk.Rows.Count
        Dim TotMin As Integer = 0
        If wg19B.Dt19Blk.Rows.Count > 0 Then
            ' Sums G19Min1 over all rows. The guard is needed because Compute returns DBNull on an
            ' empty table, and DBNull cannot be stored in an Integer.
            TotMin = wg19B.Dt19Blk.Compute("Sum(G19Min1)", "")
        End If
        LblMinutes.Text = ClinDTMem.ConvertirMinutosEnHoras(TotMin)
        End Sub
    Private Sub ValidaDate()
        ' The dates become fixed-width year-month-day text, so the string comparison below orders
        ' them the same way the dates do.
        wg19B.wFehDes = String.Format("{0:yyyy-MM-dd}", DTPDesde.Value)
        wg19B.wFehHas = String.Format("{0:yyyy-MM-dd}", DTPHasta.Value)
        ' A start date later than the end date collapses both pickers to the end date, which
        ' leaves a single-day range.
        If wg19B.wFehDes > wg19B.wFehHas Then
            wg19B.wFehDes = wg19B.wFehHas
            DTPDesde.Value = wg19B.wFehDes
            DTPHasta.Value = wg19B.wFehDes
        End If
    End Sub
    Private Sub ValidaAttendant()
        wg10 = New ClGes10
        wg19B.G19Att = 0
        wg19B.G11NamAtt = ""
        ' An empty code box leaves G10Cod unassigned. When G10Cod is 0 the filter stays cleared
        ' and no error is raised.
        If TxtCodAtt.Text.Length > 0 Then
            wg10.G10Cod = TxtCodAtt.Text
        End If
        If wg10.G10Cod = 0 Then
        Else
            wg10.LeeUnAttendant()
            If wg10.Existe Then
                wg19B.G19Att = wg10.G10Cod
                wg19B.G11NamAtt = wg10.G11NamApe.Trim
                UsaAutoComplete = True
                BoxNamApeAtt.Text = wg10.G11NamApe.Trim
            Else
                wg19B.G19Att = 0
                wg19B.G11NamAtt = ""
                ' An unknown code clears the filter and sets the error, so ValidaTodo skips the
                ' reload and focus returns to the code box.
                TxtError = "The Attendant Code Does Not Exist or Is NOT a Profesional staff"
                HayError = True
                TxtCodAtt.Focus()
            End If
        End If
    End Sub
    Private Sub Marcar_Done(pIde As Integer, pCus As Integer)
        If pIde <> 0 Then
            Me.Cursor = Cursors.WaitCursor
            Dim wFrm As New Ge1901b2

            Me.Cursor = Cursors.Default
            ValidaTodo()
        End If
    End Sub

    ''' <summary>
    ''' Finds the clicked row in the loaded table. A row whose G19Clash is above 0 is refused with a
    ''' message; any other row gets its status changed, and then the list is reloaded.
    ''' </summary>
    Private Sub ModificarBlk()
        wg19B.BuscarEnDt(wg19B.G19Att, wg19B.G19Date, wg19B.G19Tim1)
        If wg19B.Existe = True Then
            If wg19B.G19Clash > 0 Then
                TxtError = "Delete the Time Unavailable whith CLASH Id App"
                HayError = True
                ' Called directly because ValidaTodo, which normally shows messages, does not run
                ' on this path.
                MostrarError()
            Else
                wg19B.ModificarStatus()
                ValidaTodo()
            End If
        End If
        End Sub
    ''' <summary>
    ''' Has no clash check, unlike ModificarBlk, so this is how a clashing row is removed, as the
    ''' message in ModificarBlk asks.
    ''' </summary>
    Private Sub EliminarBlk()
        wg19B.BuscarEnDt(wg19B.G19Att, wg19B.G19Date, wg19B.G19Tim1)
        If wg19B.Existe = True Then
            wg19B.EliminarRegBlk()
            ValidaTodo()
        End If
    End Sub
    Private Sub VerDirectorio(pQue As Integer, ByRef pCod As Integer, ByRef pNam As String, ByRef pApe As String)
        ' Hides this form while the directory runs. pCod, pNam and pApe are written only when a
        ' selection comes back, so a Nothing result leaves the caller's defaults in place.
        Me.Visible = False
        Dim wFrm As New Ge1106a
        wFrm.PrgGe1106a(pQue, pNam, pApe)
        Me.Visible = True
        If wFrm.RetornoGe1106a Is Nothing Then
        Else
            pCod = wFrm.RetornoGe1106a.G10Cod
            pNam = wFrm.RetornoGe1106a.G11Nam
            pApe = wFrm.RetornoGe1106a.G11Ape
            CargarAutoCompletar()

        End If
        End Sub

    Private Sub TxtCodAtt_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtCodAtt.KeyPress
        Dim wKey As Char = e.KeyChar
        ' Only digits and Backspace get through; any other key is marked handled and dropped. Any
        ' keypress also empties the name box so the two boxes cannot disagree.
        If (wKey >= "0"c AndAlso wKey <= "9"c) Or wKey = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
        If BoxNamApeAtt.Text <> "" Then
            BoxNamApeAtt.Text = ""
        End If
    End Sub

    Private Sub BoxNamApeAtt_TextChanged(sender As Object, e As EventArgs) Handles BoxNamApeAtt.TextChanged
        ' A lookup runs only for text longer than 10 characters, such as a full suggestion.
        ' SeparaNamApeCod pulls out the code, and a positive code fills the code box and reloads.
        If UsaAutoComplete = True Then
            If BoxNamApeAtt.Text.Length > 10 Then
                Dim wNam As String = ""
                Dim wApe As String = ""
                Dim wCod As Integer = 0
                Dim wDatos As String

                wDatos = BoxNamApeAtt.Text
                ClinDTMem.SeparaNamApeCod(wDatos, wNam, wApe, wCod)
                If wCod > 0 Then
                    TxtCodAtt.Text = wCod
                    ValidaTodo()
                End If
            End If
        End If
        UsaAutoComplete = True
    End Sub
    Private Sub TxtNamAtt_KeyPress(sender As Object, e As KeyPressEventArgs)
        If TxtCodAtt.Text <> "" Then
            TxtCodAtt.Text = ""
        End If
    End Sub

    Private Sub ComboCualApp_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboCualApp.SelectedIndexChanged
        ValidaTodo()
    End Sub

    Private Sub DgG19_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgG19.CellClick
        ' Header clicks arrive with RowIndex -1 and are ignored.
        If e.RowIndex < 0 Then Exit Sub
        If DgG19.RowCount > 0 Then
            If DgG19.CurrentRow.Index >= 0 Then
                ' The row key (attendant, date, start time) is copied before dispatch. The clicked
                ' column's DataPropertyName picks the action, BtnMod or BtnDel; other columns only
                ' update the key.
                wg19B.G19Att = DgG19.CurrentRow.Cells("G19Att").Value
                wg19B.G19Date = DgG19.CurrentRow.Cells("G19Date").Value
                wg19B.G19Tim1 = DgG19.CurrentRow.Cells("G19Tim1").Value
                If DgG19.Columns(DgG19.CurrentCell.ColumnIndex).DataPropertyName = "BtnMod" Then  'MODIFICAR
                    ModificarBlk()
                Else
                    If DgG19.Columns(DgG19.CurrentCell.ColumnIndex).DataPropertyName = "BtnDel" Then  'ELIMINAR
                        EliminarBlk()
                    Else
                    End If
                End If
            Else

            End If
        Else

        End If
    End Sub
    Private Sub BtnDirAtt_Click(sender As Object, e As EventArgs) Handles BtnDirAtt.Click
        Dim wCod As Integer = 0
        Dim wNam As String = ""
        Dim wApe As String = ""
        VerDirectorio(83, wCod, wNam, wApe)
        If wCod > 0 Then
            TxtCodAtt.Text = wCod
            ' Set to False so the name assignment below does not trigger a second lookup;
            ' ValidaTodo is called explicitly instead.
            UsaAutoComplete = False
            BoxNamApeAtt.Text = RTrim(wNam) + " " + RTrim(wApe)
            ValidaTodo()
        End If
    End Sub

    Private Sub BtnRefresh_Click(sender As Object, e As EventArgs) Handles BtnRefresh.Click
        ValidaTodo()
    End Sub

    Private Sub BtnToday_Click(sender As Object, e As EventArgs) Handles BtnToday.Click
        DTPDesde.Value = ClinDTMem.wg00.G00Hoy
        DTPHasta.Value = ClinDTMem.wg00.G00Hoy
        ValidaTodo()
    End Sub

    Private Sub BtnWeek_Click(sender As Object, e As EventArgs) Handles BtnWeek.Click
        Dim wHoy As New Ge9106a
        ' Applies the start and end returned in RetornoGe9106a; a Nothing result leaves the dates
        ' unchanged.
        wHoy.PrgGe9106_Menos(-14)
        If wHoy.RetornoGe9106a Is Nothing Then
        Else
            DTPDesde.Value = wHoy.RetornoGe9106a.G91sIni
            DTPHasta.Value = wHoy.RetornoGe9106a.G91sFin
            ValidaTodo()
        End If
    End Sub

    Private Sub BtnOff_Click(sender As Object, e As EventArgs) Handles BtnOff.Click
        ' Does nothing until G19Att is at least 1. That value comes from the last attendant lookup
        ' or the last grid click, whichever happened later.
        If wg19B.G19Att < 1 Then
        Else
            Dim wMant As New Ge1901k1
            wMant.PrgGe1901k(wg19B.G19Att)
            ValidaTodo()
        End If
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

    Private Sub DgG19_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DgG19.CellFormatting
        ' The step code is replaced by a blank and shown as a colour instead. DBNull counts as 0
        ' and keeps the default colour, and codes not listed get BlueViolet.
        If DgG19.Columns(e.ColumnIndex).Name = "G19StepG" Then
            If IsDBNull(e.Value) Then
                e.Value = "0"
            End If
            ' CStr followed by the implicit conversion to Integer turns the cell value into a
            ' number for the Select Case.
            Dim wStep As Integer = CStr(e.Value)
            e.Value = " "
            Select Case wStep
                Case 0
                Case 1
                    e.CellStyle.BackColor = Color.Yellow
                Case 2
                    e.CellStyle.BackColor = Color.Pink
                Case 5
                    e.CellStyle.BackColor = Color.YellowGreen
                Case 6
                    e.CellStyle.BackColor = Color.Green

                Case 12
                    e.CellStyle.BackColor = Color.Brown
                Case 13
                    e.CellStyle.BackColor = Color.Red
                Case 14
                    e.CellStyle.BackColor = Color.Orange
                Case 21
                    e.CellStyle.BackColor = Color.Gray
                Case 22
                    e.CellStyle.BackColor = Color.Black
                Case 31
                    e.CellStyle.BackColor = Color.AliceBlue
                Case 32
                    e.CellStyle.BackColor = Color.AntiqueWhite
                Case 35
                    e.CellStyle.BackColor = Color.Aquamarine
                Case Else
                    e.CellStyle.BackColor = Color.BlueViolet
            End Select
        End If
        If DgG19.Columns(e.ColumnIndex).Name = "G19Clash" Then
            ' DBNull becomes a blank, so only a non-blank clash value turns the cell red.
            If IsDBNull(e.Value) Then
                e.Value = " "
            End If
            Dim wCla As String = e.Value
            wCla = wCla.Trim()
            If wCla.Length > 0 Then
                e.CellStyle.BackColor = Color.Red
            End If
        End If
    End Sub
End Class
