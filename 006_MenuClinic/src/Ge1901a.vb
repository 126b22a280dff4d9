''' <summary>
''' Builds a new appointment in memory and then stores it. PrgGe1901a creates two in-memory tables,
''' one for attendants and one for customers, fills the combos and name lists, and pre-adds the
''' date, attendant and customer passed in. Rows are added by typed code, by the directory form or
''' by a name picked in an auto-complete box, and each grid removes rows through its delete column.
''' ValidaTodo runs the date, time, minutes, type and place, and group checks in order, and BtnIns19
''' saves through GrabaTodaLaCita only when they all pass. Every step shares TxtError and HayError,
''' which MostrarError displays before clearing the text.
''' </summary>
Public Class Ge1901a
    Private wg10 As ClGes10 = Nothing
    ''' <summary>
    ''' Rebuilt in PrgGe1901a and filled field by field by the Valida steps. GrabarCita adds the key
    ''' fields and both tables just before saving.
    ''' </summary>
    Protected wg19 As ClGes19App = Nothing
    Private wg19Att As ClGes19Att = Nothing

    Private PrgTitulo As String = "New Appointment"
    Protected TxtError As String = ""
    Protected HayError As Boolean = False
    ''' <summary>
    ''' Set to False just before a name box is cleared, so the TextChanged raised by that clearing
    ''' skips the lookup; the handler turns it back on each time.
    ''' </summary>
    Private UsaAutoComplete As Boolean = True

    Protected DtCus As DataTable = Nothing     ' Clientes de la nueva cita
    Protected DtAtt As DataTable = Nothing     ' Attendants de la nueva cita

    Public Sub PrgGe1901a(ByRef pwg19 As ClGes19App)
        Me.Text = Me.Name & ",  Operator: " & SegLanmedex.Wp03a.P03aNombre.Trim & ", Level: " & SegLanmedex.Wp03a.P03aNIV & ",  (" & ClinDTMem.wg01.G01NAM.Trim & ")"
        LblTitulo.Text = PrgTitulo

        wg19 = New ClGes19App
        ArmarTablas()
        CargarCombos()
        CargarAutoCompletar()

        '===> Recibe lo ya filtrado en Ge1901: Attendant, Customer y Fecha
        If pwg19.G19Date.Length = 10 Then DTPDate.Value = CDate(pwg19.G19Date)
        LblDia.Text = ClinDTMem.wSemana(DTPDate.Value.DayOfWeek)
        ' Codes above zero go through the same add routine as a typed code, so an unknown code
        ' leaves an error for the MostrarError call below.
        If pwg19.G19Att > 0 Then
            TxtCodAtt.Text = pwg19.G19Att
            AgregarAttendant()
        End If
        If pwg19.G19Cus > 0 Then
            TxtCodCus.Text = pwg19.G19Cus
            AgregarCustomer()
        End If
        MostrarError()
        ' This hint replaces any message MostrarError has just written, though the maroon colour
        ' of an error stays.
        TxtMsg.Text = "Use Military format. (01 to 24 Hours)"

        Me.ShowDialog()
    End Sub

    ''' <summary>
    ''' The grids do not generate columns, so their DataPropertyName values must match these column
    ''' names. The add routines fill rows by position, so the column order also matters.
    ''' </summary>
    Protected Sub ArmarTablas()
        DtCus = New DataTable
        DtCus.Columns.Add("G19Cus", GetType(Integer))
        DtCus.Columns.Add("G11NamCus", GetType(String))
        DtCus.Columns.Add("G19Tim2", GetType(String))
        DtCus.Columns.Add("G19Tim3", GetType(String))
        DtCus.Columns.Add("G19Tim4", GetType(String))
        DtCus.Columns.Add("G19Min2", GetType(Integer))
        DtCus.Columns.Add("G19Min3", GetType(Integer))
        DtCus.Columns.Add("G19Fact", GetType(Integer))
        DtCus.Columns.Add("G19Tex2", GetType(String))
        DtCus.Columns.Add("G19User", GetType(String))
        DtCus.Columns.Add("G19FMod", GetType(String))

        DtAtt = New DataTable
        DtAtt.Columns.Add("G19Ide", GetType(Integer))
        DtAtt.Columns.Add("G19Att", GetType(Integer))
        DtAtt.Columns.Add("G19AttSeq", GetType(Integer))
        DtAtt.Columns.Add("G19PagoC", GetType(Integer))
        DtAtt.Columns.Add("G19Cia", GetType(Integer))
        DtAtt.Columns.Add("G19Date", GetType(String))
        DtAtt.Columns.Add("G19Tim1", GetType(String))
        DtAtt.Columns.Add("G11NamAtt", GetType(String))

        DgCus.AutoGenerateColumns = False
        DgCus.DataSource = DtCus
        DgAtt.AutoGenerateColumns = False
        DgAtt.DataSource = DtAtt
    End Sub

    Protected Sub CargarCombos()
        ' With ValueMember set, SelectedValue returns the G19wTipo or G19wLugar text that
        ' ValidaTipoLugar stores.
        ComboTipo.DisplayMember = "G19wTipo"
        ComboTipo.ValueMember = "G19wTipo"
        ComboTipo.DataSource = ClinDTMem.wDt19PTip
        ComboLugar.DisplayMember = "G19wLugar"
        ComboLugar.ValueMember = "G19wLugar"
        ComboLugar.DataSource = ClinDTMem.wDt19PLug
    End Sub

    Protected Sub CargarAutoCompletar()
        BoxNamApeAtt.AutoCompleteMode = AutoCompleteMode.Suggest
        BoxNamApeAtt.AutoCompleteSource = AutoCompleteSource.CustomSource
        BoxNamApeAtt.AutoCompleteCustomSource = ClinDTMem.ACG11NamApe
        BoxNamApeCus.AutoCompleteMode = AutoCompleteMode.Suggest
        BoxNamApeCus.AutoCompleteSource = AutoCompleteSource.CustomSource
        BoxNamApeCus.AutoCompleteCustomSource = ClinDTMem.ACG11NamApe
    End Sub

    Protected Sub MostrarError()
        TxtMsg.Text = TxtError
        If HayError Then
            TxtMsg.BackColor = Color.Maroon
        Else
            TxtMsg.BackColor = LblTitulo.BackColor
        End If
        TxtError = ""
    End Sub

    Private Sub AgregarAttendant()
        HayError = False
        wg10 = New ClGes10
        ' An empty box leaves the code at 0, and the routine returns without an error. The text is
        ' converted to an integer implicitly.
        If TxtCodAtt.Text.Length > 0 Then wg10.G10Cod = TxtCodAtt.Text
        If wg10.G10Cod = 0 Then Exit Sub
        wg10.LeeUnAttendant()
        If wg10.Existe = False Then
            TxtError = "The Attendant Code Does Not Exist or Is NOT a Profesional staff"
            HayError = True
            TxtCodAtt.Focus()
            Exit Sub
        End If
        ' A code already in the table is refused, so each attendant appears once.
        If DtAtt.Select("G19Att = " & wg10.G10Cod).Length > 0 Then
            TxtError = "The Attendant is already in the Appointment"
            HayError = True
            Exit Sub
        End If
        ' The values follow DtAtt's column order: Ide 0, the code, a sequence of row count plus
        ' one (the third attendant gets 3), PagoC 0, Cia null, empty date and time, and the name.
        DtAtt.Rows.Add(0, wg10.G10Cod, DtAtt.Rows.Count + 1, 0, DBNull.Value, "", "", wg10.G11NamApe.Trim)
        ' AcceptChanges marks the added row as unchanged at once.
        DtAtt.AcceptChanges()
        TxtCodAtt.Text = ""
        UsaAutoComplete = False
        BoxNamApeAtt.Text = ""
    End Sub

    Private Sub AgregarCustomer()
        HayError = False
        wg10 = New ClGes10
        If TxtCodCus.Text.Length > 0 Then wg10.G10Cod = TxtCodCus.Text
        If wg10.G10Cod = 0 Then Exit Sub
        wg10.LeeUnCustomer()
        If wg10.Existe = False Then
            TxtError = "The Customer Code Does Not Exist or Is'n a Patient"
            HayError = True
            TxtCodCus.Focus()
            Exit Sub
        End If
        If DtCus.Select("G19Cus = " & wg10.G10Cod).Length > 0 Then
            TxtError = "The Customer is already in the Appointment"
            HayError = True
            Exit Sub
        End If
        ' The values follow DtCus's order: the code, the name, three "00:00" times, two minute
        ' counts and Fact at 0, Tex2 and User as one space, and an empty FMod.
        DtCus.Rows.Add(wg10.G10Cod, wg10.G11NamApe.Trim, "00:00", "00:00", "00:00", 0, 0, 0, " ", " ", "")
        DtCus.AcceptChanges()
        TxtCodCus.Text = ""
        UsaAutoComplete = False
        BoxNamApeCus.Text = ""
    End Sub

    Private Sub ValidaTodo()
        ' Each check runs only while HayError is False, so TxtError keeps the first failing
        ' message.
        HayError = False
        TxtError = ""
        If HayError = False Then ValidaFecha()
        If HayError = False Then ValidaHora()
        If HayError = False Then ValidaMinutos()
        If HayError = False Then ValidaTipoLugar()
        If HayError = False Then ValidaGrupos()
        MostrarError()
    End Sub

    Private Sub ValidaFecha()
        wg19.G19Date = String.Format("{0:yyyy-MM-dd}", DTPDate.Value)
        LblDia.Text = ClinDTMem.wSemana(DTPDate.Value.DayOfWeek)
    End Sub

    Private Sub ValidaHora()
        ' Failure is detected only by TxtError being non-empty after this call.
        ClinDTMem.Valida_Horas_Minutos_RetornaHHMM(TxtG19Tim1HH.Text, TxtG19Tim1MM.Text, wg19.G19Tim1, TxtError, "M")
        If TxtError.Length > 0 Then
            HayError = True
            TxtG19Tim1HH.Focus()
        End If
    End Sub

    Private Sub ValidaMinutos()
        wg19.G19Min1 = 0
        ' An empty box leaves 0, which the next test refuses. Any number below 1 is refused as
        ' well.
        If TxtG19Min1.Text.Length > 0 Then wg19.G19Min1 = TxtG19Min1.Text
        If wg19.G19Min1 < 1 Then
            TxtError = "Qtty Minutes in Service Can't be zero"
            HayError = True
            TxtG19Min1.Focus()
            Exit Sub
        End If
        ' La hora final se calcula: inicio + minutos.
        wg19.G19Tim1E = ClinDTMem.SumarMinutosAHoras(wg19.G19Tim1, wg19.G19Min1)
        TxtG19Tim1E.Text = wg19.G19Tim1E
    End Sub

    Private Sub ValidaTipoLugar()
        wg19.G19Tipo = " "
        wg19.G19Lugar = " "
        ' With no selection the field keeps a single space.
        If ComboTipo.SelectedIndex >= 0 Then wg19.G19Tipo = ComboTipo.SelectedValue
        If ComboLugar.SelectedIndex >= 0 Then wg19.G19Lugar = ComboLugar.SelectedValue
        wg19.G19Tex1 = TxtG19Tex1.Text.Trim
        If wg19.G19Tex1.Length < 1 Then wg19.G19Tex1 = " "
    End Sub

    Private Sub ValidaGrupos()
        ' Attendants are checked first, so when both tables are empty the attendant message is
        ' shown.
        If DtAtt.Rows.Count < 1 Then
            TxtError = "At least one Attendant is Required"
            HayError = True
            TxtCodAtt.Focus()
            Exit Sub
        End If
        If DtCus.Rows.Count < 1 Then
            TxtError = "At least one Customer is Required"
            HayError = True
            TxtCodCus.Focus()
        End If
    End Sub

    Private Sub GrabarCita()
        wg19.G19Ide = 0
        wg19.G19Cia = ClinDTMem.wg01.G01CIA
        wg19.G19StepG = 0
        ' The form's own tables are handed over, so GrabaTodaLaCita writes every customer and
        ' attendant row currently listed.
        wg19.Dt19App = DtCus
        wg19Att = New ClGes19Att
        wg19Att.Dt19Att = DtAtt
        wg19.GrabaTodaLaCita(wg19Att)
        If wg19.HayError Then
            TxtError = wg19.TxtError
            Exit Sub
        End If
        ' A write failure sets a fixed message and raises HayError, so BtnIns19 shows it and keeps
        ' the form open.
        If wg19.IOerror Then
            TxtError = "Error Writing the Appointment"
            HayError = True
        End If
    End Sub

    ''' <summary>
    ''' Saving needs ValidaTodo to pass first. The Id in the message is whatever GrabaTodaLaCita
    ''' left in G19Ide, which GrabarCita set to 0 beforehand.
    ''' </summary>
    Private Sub BtnIns19_Click(sender As Object, e As EventArgs) Handles BtnIns19.Click
        ValidaTodo()
        If HayError Then Exit Sub
        GrabarCita()
        If HayError Then
            MostrarError()
            Exit Sub
        End If
        MessageBox.Show(MsgGrabada(), Me.Name, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Me.Close()
    End Sub

    ''' <summary>The message once saved; Ge1901a1 (repeat) names the original appointment too.</summary>
    Protected Overridable Function MsgGrabada() As String
        Return "Appointment Created. Id: " & wg19.G19Ide
    End Function

    ''' <summary>
    ''' Runs the checks only, so the end time is computed and any error shown without saving.
    ''' </summary>
    Private Sub BtnEnter_Click(sender As Object, e As EventArgs) Handles BtnEnter.Click
        ValidaTodo()
    End Sub

    Private Sub BtnAddAtt_Click(sender As Object, e As EventArgs) Handles BtnAddAtt.Click
        AgregarAttendant()
        MostrarError()
    End Sub

    Private Sub BtnAddCus_Click(sender As Object, e As EventArgs) Handles BtnAddCus.Click
        AgregarCustomer()
        MostrarError()
    End Sub

    ''' <summary>
    ''' This form is hidden while the directory form is used and shown again afterwards. When the
    ''' directory returns nothing, pCod keeps the 0 that the callers pass, so no row is added.
    ''' </summary>
    Private Sub VerDirectorio(pQue As Integer, ByRef pCod As Integer, ByRef pNam As String, ByRef pApe As String)
        Me.Visible = False
        Dim ObjDir As Ge1106a = New Ge1106a
        ObjDir.PrgGe1106a(pQue, pNam, pApe)
        Me.Visible = True
        If ObjDir.RetornoGe1106a Is Nothing Then Exit Sub
        pCod = ObjDir.RetornoGe1106a.G10Cod
        pNam = ObjDir.RetornoGe1106a.G11Nam
        pApe = ObjDir.RetornoGe1106a.G11Ape
    End Sub

    Private Sub BtnDirAtt_Click(sender As Object, e As EventArgs) Handles BtnDirAtt.Click
        Dim wNamS As String = "" : Dim wApeS As String = "" : Dim wCodigoN As Integer = 0
        VerDirectorio(83, wCodigoN, wNamS, wApeS)
        If wCodigoN > 0 Then
            TxtCodAtt.Text = wCodigoN
            AgregarAttendant()
            MostrarError()
        End If
    End Sub

    Private Sub BtnDirCus_Click(sender As Object, e As EventArgs) Handles BtnDirCus.Click
        Dim wNamS As String = "" : Dim wApeS As String = "" : Dim wCodigoN As Integer = 0
        VerDirectorio(81, wCodigoN, wNamS, wApeS)
        If wCodigoN > 0 Then
            TxtCodCus.Text = wCodigoN
            AgregarCustomer()
            MostrarError()
        End If
    End Sub

    Private Sub BoxNamApeAtt_TextChanged(sender As Object, e As EventArgs) Handles BoxNamApeAtt.TextChanged
        ' Only text longer than 10 characters is parsed, so a partly typed name triggers nothing.
        ' A parsed code above 0 is added as if it had been typed.
        If UsaAutoComplete And BoxNamApeAtt.Text.Length > 10 Then
            Dim wNamFullS As String = BoxNamApeAtt.Text
            Dim wNamS As String = "" : Dim wApeS As String = "" : Dim wCodigoN As Integer = 0
            ClinDTMem.SeparaNamApeCod(wNamFullS, wNamS, wApeS, wCodigoN)
            If wCodigoN > 0 Then
                TxtCodAtt.Text = wCodigoN
                AgregarAttendant()
                MostrarError()
            End If
        End If
        UsaAutoComplete = True
    End Sub

    Private Sub BoxNamApeCus_TextChanged(sender As Object, e As EventArgs) Handles BoxNamApeCus.TextChanged
        If UsaAutoComplete And BoxNamApeCus.Text.Length > 10 Then
            Dim wNamFullS As String = BoxNamApeCus.Text
            Dim wNamS As String = "" : Dim wApeS As String = "" : Dim wCodigoN As Integer = 0
            ClinDTMem.SeparaNamApeCod(wNamFullS, wNamS, wApeS, wCodigoN)
            If wCodigoN > 0 Then
                TxtCodCus.Text = wCodigoN
                AgregarCustomer()
                MostrarError()
            End If
        End If
        UsaAutoComplete = True
    End Sub

    Private Sub DgAtt_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgAtt.CellClick
        If DgAtt.RowCount <= 0 Or e.RowIndex < 0 Then Exit Sub
        ' Only the column whose DataPropertyName is "BtnDel" deletes. Calling AcceptChanges after
        ' Delete removes the row from DtAtt at once.
        If DgAtt.Columns(e.ColumnIndex).DataPropertyName = "BtnDel" Then
            CType(DgAtt.Rows(e.RowIndex).DataBoundItem, DataRowView).Row.Delete()
            DtAtt.AcceptChanges()
        End If
    End Sub

    Private Sub DgCus_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgCus.CellClick
        If DgCus.RowCount <= 0 Or e.RowIndex < 0 Then Exit Sub
        ' As with attendants, only the "BtnDel" column removes the customer row, and AcceptChanges
        ' drops it from DtCus immediately.
        If DgCus.Columns(e.ColumnIndex).DataPropertyName = "BtnDel" Then
            CType(DgCus.Rows(e.RowIndex).DataBoundItem, DataRowView).Row.Delete()
            DtCus.AcceptChanges()
        End If
    End Sub

    Private Sub DTPDate_ValueChanged(sender As Object, e As EventArgs) Handles DTPDate.ValueChanged
        LblDia.Text = ClinDTMem.wSemana(DTPDate.Value.DayOfWeek)
    End Sub

    ''' <summary>
    ''' Typed input in the code, hour, minute and duration boxes is limited to digits and Backspace,
    ''' which keeps their implicit integer conversions fed with numbers.
    ''' </summary>
    Private Sub SoloNumeros_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtCodAtt.KeyPress, TxtCodCus.KeyPress, TxtG19Tim1HH.KeyPress, TxtG19Tim1MM.KeyPress, TxtG19Min1.KeyPress
        Dim car As Char = e.KeyChar
        '==> Acepte solo Números y tecla BackSpace
        If (car >= "0"c AndAlso car <= "9"c) Or car = Chr(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
