''' <summary>
''' Edits an existing appointment by Id in a modal dialog. PrgGe1901b binds the combos and
''' autocomplete lists, then CargarCita reads the header with its customer rows (Dt19App) and the
''' attendant list (Dt19Att) into the grids. Header fields pass through a validation chain that
''' copies them into wg19, and they reach the database only when GrabarCita runs from the Save
''' button. Adding or deleting an attendant or customer writes at once; ActualizarCantidades then
''' rewrites the counts on Ges19App, and Recargar re-reads the grids while keeping unsaved header
''' edits on screen. The validators share TxtError and HayError with MostrarError, which shows and
''' clears the message. A customer's own times are edited in Ge1901b1, which receives wg19.
''' </summary>
Public Class Ge1901b
    Private wg10 As ClGes10 = Nothing
    ''' <summary>
    ''' Holds the header plus Dt19App, one row per customer. CargarCita replaces it on every reload,
    ''' so a reference kept from before Recargar points to the old object.
    ''' </summary>
    Private wg19 As ClGes19App = Nothing
    Private wg19Att As ClGes19Att = Nothing

    Private PrgTitulo As String = "Modify Appointment"
    ''' <summary>
    ''' Validators fill TxtError. MostrarError displays it and clears it but leaves HayError, which
    ''' the button handlers test afterwards.
    ''' </summary>
    Private TxtError As String = ""
    Private HayError As Boolean = False
    ''' <summary>
    ''' Set to False just before a name box is cleared, so the TextChanged raised by clearing does
    ''' not look up a code. The handler turns it back on.
    ''' </summary>
    Private UsaAutoComplete As Boolean = True
    Private SavIde As Integer = 0

    ''' <summary>
    ''' CargarCita must run after CargarCombos, because Buscar_EnComboBox_Str selects items in the
    ''' bound lists.
    ''' </summary>
    Public Sub PrgGe1901b(pIde As Integer)
        Me.Text = Me.Name & ",  Operator: " & SegLanmedex.Wp03a.P03aNombre.Trim & ", Level: " & SegLanmedex.Wp03a.P03aNIV & ",  (" & ClinDTMem.wg01.G01NAM.Trim & ")"
        SavIde = pIde
        LblTitulo.Text = PrgTitulo & " Id: " & SavIde

        CargarCombos()
        CargarAutoCompletar()
        CargarCita()
        MostrarError()
        If HayError = False Then TxtMsg.Text = "Use Military format. (01 to 24 Hours)"

        Me.ShowDialog()
    End Sub

    Private Sub CargarCombos()
        ComboTipo.DisplayMember = "G19wTipo"
        ComboTipo.ValueMember = "G19wTipo"
        ComboTipo.DataSource = ClinDTMem.wDt19PTip
        ComboLugar.DisplayMember = "G19wLugar"
        ComboLugar.ValueMember = "G19wLugar"
        ComboLugar.DataSource = ClinDTMem.wDt19PLug
    End Sub

    Private Sub CargarAutoCompletar()
        BoxNamApeAtt.AutoCompleteMode = AutoCompleteMode.Suggest
        BoxNamApeAtt.AutoCompleteSource = AutoCompleteSource.CustomSource
        BoxNamApeAtt.AutoCompleteCustomSource = ClinDTMem.ACG11NamApe
        BoxNamApeCus.AutoCompleteMode = AutoCompleteMode.Suggest
        BoxNamApeCus.AutoCompleteSource = AutoCompleteSource.CustomSource
        BoxNamApeCus.AutoCompleteCustomSource = ClinDTMem.ACG11NamApe
    End Sub

    Private Sub CargarCita()
        '===> Ges19App + Ges19Cus
        wg19 = New ClGes19App
        wg19.G19Ide = SavIde
        wg19.LeeSinAtt()
        ' An unknown Id disables Save and stops loading here, so the grids and wg19Att stay
        ' unloaded.
        If wg19.Existe = False Then
            TxtError = "The Appointment Id: " & SavIde & " Does Not Exist"
            HayError = True
            BtnIns19.Enabled = False
            Exit Sub
        End If
        DTPDate.Value = CDate(wg19.G19Date)
        LblDia.Text = ClinDTMem.wSemana(DTPDate.Value.DayOfWeek)
        Dim wHH As String = "" : Dim wMM As String = ""
        ClinDTMem.SepararHHMMenHHyMM(wg19.G19Tim1, wHH, wMM)
        TxtG19Tim1HH.Text = wHH
        TxtG19Tim1MM.Text = wMM
        TxtG19Min1.Text = wg19.G19Min1
        TxtG19Tim1E.Text = wg19.G19Tim1E
        TxtG19StepG.Text = wg19.G19StepG & ": " & wg19.G19Tex0G.Trim
        ClinDTMem.Buscar_EnComboBox_Str(ComboTipo, wg19.G19Tipo.Trim)
        ClinDTMem.Buscar_EnComboBox_Str(ComboLugar, wg19.G19Lugar.Trim)
        TxtG19Tex1.Text = wg19.G19Tex1.Trim

        DgCus.AutoGenerateColumns = False
        ' A null G19Cus in the first row is treated as no customers, so the grid stays unbound.
        ' AgregarCustomer uses that null DataSource to skip its duplicate check.
        If IsDBNull(wg19.Dt19App.Rows(0)("G19Cus")) Then
            DgCus.DataSource = Nothing
        Else
            DgCus.DataSource = wg19.Dt19App
        End If

        '===> Ges19Att
        wg19Att = New ClGes19Att
        wg19Att.G19Ide = SavIde
        wg19Att.LeeReg()
        DgAtt.AutoGenerateColumns = False
        DgAtt.DataSource = wg19Att.Dt19Att
    End Sub

    ''' <summary>
    ''' CargarCita overwrites the controls from the stored record, so screen values are saved first
    ''' and put back afterwards. The combos are restored by index, which assumes their lists did not
    ''' change.
    ''' </summary>
    Private Sub Recargar()
        ' Se conservan los datos de pantalla; solo se releen los grupos.
        Dim wDate As Date = DTPDate.Value
        Dim wHH As String = TxtG19Tim1HH.Text : Dim wMM As String = TxtG19Tim1MM.Text
        Dim wMin As String = TxtG19Min1.Text : Dim wTex As String = TxtG19Tex1.Text
        Dim wTip As Integer = ComboTipo.SelectedIndex : Dim wLug As Integer = ComboLugar.SelectedIndex
        CargarCita()
        DTPDate.Value = wDate
        TxtG19Tim1HH.Text = wHH : TxtG19Tim1MM.Text = wMM
        TxtG19Min1.Text = wMin : TxtG19Tex1.Text = wTex
        ComboTipo.SelectedIndex = wTip : ComboLugar.SelectedIndex = wLug
    End Sub

    Private Sub MostrarError()
        TxtMsg.Text = TxtError
        If HayError Then
            TxtMsg.BackColor = Color.Maroon
        Else
            TxtMsg.BackColor = LblTitulo.BackColor
        End If
        TxtError = ""
    End Sub

    ''' <summary>
    ''' Each step runs only while no error is set, so the first failure stops the chain. Steps copy
    ''' screen values into wg19 as they go, so fields from steps that passed are already in wg19
    ''' even when a later one fails.
    ''' </summary>
    Private Sub ValidaTodo()
        HayError = False
        TxtError = ""
        If HayError = False Then ValidaFecha()
        If HayError = False Then ValidaHora()
        If HayError = False Then ValidaMinutos()
        If HayError = False Then ValidaTipoLugar()
        MostrarError()
    End Sub

    Private Sub ValidaFecha()
        ' The date is stored as text in yyyy-MM-dd form.
        wg19.G19Date = String.Format("{0:yyyy-MM-dd}", DTPDate.Value)
        LblDia.Text = ClinDTMem.wSemana(DTPDate.Value.DayOfWeek)
    End Sub

    Private Sub ValidaHora()
        ' The helper writes the combined time into wg19.G19Tim1 and any message into TxtError. A
        ' non-empty TxtError is the failure signal.
        ClinDTMem.Valida_Horas_Minutos_RetornaHHMM(TxtG19Tim1HH.Text, TxtG19Tim1MM.Text, wg19.G19Tim1, TxtError, "M")
        If TxtError.Length > 0 Then
            HayError = True
            TxtG19Tim1HH.Focus()
        End If
    End Sub

    Private Sub ValidaMinutos()
        wg19.G19Min1 = 0
        ' An empty box leaves 0, which is rejected below. The text is converted to a number on
        ' assignment; the KeyPress filter limits typing to digits.
        If TxtG19Min1.Text.Length > 0 Then wg19.G19Min1 = TxtG19Min1.Text
        If wg19.G19Min1 < 1 Then
            TxtError = "Qtty Minutes in Service Can't be zero"
            HayError = True
            TxtG19Min1.Focus()
            Exit Sub
        End If
        ' The end time is computed from the start and the minutes and echoed back to the screen.
        wg19.G19Tim1E = ClinDTMem.SumarMinutosAHoras(wg19.G19Tim1, wg19.G19Min1)
        TxtG19Tim1E.Text = wg19.G19Tim1E
    End Sub

    Private Sub ValidaTipoLugar()
        ' A combo with nothing selected keeps the value read from the stored record.
        If ComboTipo.SelectedIndex >= 0 Then wg19.G19Tipo = ComboTipo.SelectedValue
        If ComboLugar.SelectedIndex >= 0 Then wg19.G19Lugar = ComboLugar.SelectedValue
        wg19.G19Tex1 = TxtG19Tex1.Text.Trim
        ' An empty note is stored as a single space.
        If wg19.G19Tex1.Length < 1 Then wg19.G19Tex1 = " "
    End Sub

    Private Sub GrabarCita()
        wg19.G19Ide = SavIde
        wg19.G19Cia = ClinDTMem.wg01.G01CIA
        ' Both counts are re-read from the stored rows just before the header is written, not
        ' taken from the grids.
        wg19Att.LeeCanAtt()
        wg19.G19CanAtt = wg19Att.CanAtt
        wg19.LeeCanCus()
        ' El lead es el primer Attendant (G19AttSeq).
        If wg19Att.Dt19Att.Rows.Count > 0 Then wg19.G19Att = wg19Att.Dt19Att.Rows(0)("G19Att")
        wg19.ModificarRegApp()
        If wg19.IOerror Then
            TxtError = "Error Writing the Appointment"
            HayError = True
        End If
    End Sub

    Private Sub AgregarAttendant()
        HayError = False
        wg10 = New ClGes10
        If TxtCodAtt.Text.Length > 0 Then wg10.G10Cod = TxtCodAtt.Text
        ' An empty or zero code returns without a message.
        If wg10.G10Cod = 0 Then Exit Sub
        wg10.LeeUnAttendant()
        If wg10.Existe = False Then
            TxtError = "The Attendant Code Does Not Exist or Is NOT a Profesional staff"
            HayError = True
            TxtCodAtt.Focus()
            Exit Sub
        End If
        ' The duplicate check runs against the loaded list, with the numeric code placed in the
        ' filter text.
        If wg19Att.Dt19Att.Select("G19Att = " & wg10.G10Cod).Length > 0 Then
            TxtError = "The Attendant is already in the Appointment"
            HayError = True
            Exit Sub
        End If
        Dim wNew As New ClGes19Att
        wNew.G19Ide = SavIde
        wNew.G19Att = wg10.G10Cod
        ' The new attendant goes to the end. With two attendants loaded it gets sequence 3.
        wNew.G19AttSeq = wg19Att.Dt19Att.Rows.Count + 1
        wNew.GrabaReg()
        If wNew.HayError Then
            TxtError = wNew.TxtError : HayError = True
            Exit Sub
        End If
        ActualizarCantidades()
        TxtCodAtt.Text = ""
        ' Stops the clearing below from triggering another lookup through
        ' BoxNamApeAtt_TextChanged.
        UsaAutoComplete = False
        BoxNamApeAtt.Text = ""
        Recargar()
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
        If DgCus.DataSource IsNot Nothing Then
            If wg19.Dt19App.Select("G19Cus = " & wg10.G10Cod).Length > 0 Then
                TxtError = "The Customer is already in the Appointment"
                HayError = True
                Exit Sub
            End If
        End If
        ' El nuevo cliente toma el horario y el estado de la cita.
        Dim wNew As New ClGes19Cus
        wNew.G19Ide = SavIde
        wNew.G19Cus = wg10.G10Cod
        wNew.G19Tim2 = wg19.G19Tim1
        wNew.G19Tim3 = wg19.G19Tim1
        wNew.G19Tim4 = wg19.G19Tim1E
        wNew.G19Min2 = wg19.G19Min1
        wNew.G19Min3 = wg19.G19Min1
        wNew.G19Step = wg19.G19StepG
        wNew.GrabaReg()
        If wNew.HayError Then
            TxtError = wNew.TxtError : HayError = True
            Exit Sub
        End If
        ActualizarCantidades()
        TxtCodCus.Text = ""
        UsaAutoComplete = False
        BoxNamApeCus.Text = ""
        Recargar()
    End Sub

    Private Sub EliminarAttendant(pAtt As Integer)
        HayError = False
        ' Refused when only one attendant remains. The count comes from the list as of the last
        ' reload.
        If wg19Att.Dt19Att.Rows.Count < 2 Then
            TxtError = "The Appointment needs at least one Attendant"
            HayError = True
            Exit Sub
        End If
        Dim wDel As New ClGes19Att
        wDel.G19Ide = SavIde
        wDel.G19Att = pAtt
        wDel.EliminarReg()
        wDel.G19Ide = SavIde
        ' Sequences are renumbered after the delete and before the lead is chosen from them.
        wDel.ReorganizarSeq()
        ' El primero que queda pasa a ser el lead de la cita.
        wg19.wg19Att = New ClGes19Att
        wg19.G19Ide = SavIde
        wg19.ModificarNewLead()
        ActualizarCantidades()
        Recargar()
    End Sub

    Private Sub EliminarCustomer(pCus As Integer)
        HayError = False
        ' Refused when only one customer row remains in Dt19App.
        If wg19.Dt19App.Rows.Count < 2 Then
            TxtError = "The Appointment needs at least one Customer"
            HayError = True
            Exit Sub
        End If
        Dim wDel As New ClGes19Cus
        wDel.G19Ide = SavIde
        wDel.G19Cus = pCus
        wDel.EliminarRegCus()
        ActualizarCantidades()
        Recargar()
    End Sub

    Private Sub ModificarCustomer(pCus As Integer)
        ' Los tiempos y el estado de un cliente se modifican en Ge1901b1.
        wg19.wg19Cus = New ClGes19Cus
        wg19.wg19Cus.G19Ide = SavIde
        wg19.wg19Cus.G19Cus = pCus
        wg19.wg19Cus.LeeReg()
        ' A customer row that no longer exists opens nothing and skips the reload.
        If wg19.wg19Cus.Existe = False Then Exit Sub
        wg19.wg19Cus.strFiltro = ""
        wg19.G19CanCus = wg19.Dt19App.Rows.Count
        Dim wFrm As New Ge1901b1
        wFrm.PrgGe1901b1(wg19)
        Recargar()
    End Sub

    ''' <summary>
    ''' Counts are read from the database, not the grids, then written through wg19's generic
    ''' update. strTabla, strValores and strFiltro stay set on wg19 afterwards.
    ''' </summary>
    Private Sub ActualizarCantidades()
        Dim wCan As New ClGes19Att
        wCan.G19Ide = SavIde
        wCan.LeeCanAtt()
        Dim wCus As New ClGes19Cus
        wCus.G19Ide = SavIde
        wCus.LeeCanCus()
        wg19.strTabla = "Ges19App"
        wg19.strValores = "G19CanAtt = " & wCan.CanAtt & "; G19CanCus = " & wCus.G19CanCus
        wg19.strFiltro = "G19IDE = " & SavIde
        wg19.ModificarInterno()
    End Sub

    ''' <summary>
    ''' Validation errors were already shown by ValidaTodo. A write error is shown here, and the
    ''' form closes only when both pass.
    ''' </summary>
    Private Sub BtnIns19_Click(sender As Object, e As EventArgs) Handles BtnIns19.Click
        ValidaTodo()
        If HayError Then Exit Sub
        GrabarCita()
        If HayError Then
            MostrarError()
            Exit Sub
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Validates without saving, which refreshes the weekday and the computed end time on screen.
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
    ''' This form is hidden while the directory dialog runs. If nothing is picked, the ByRef values
    ''' keep what the caller passed (0 for the code). Callers pass 83 for attendants and 81 for
    ''' customers.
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
        ' A lookup happens only when the text is longer than 10 characters. SeparaNamApeCod pulls
        ' the code from the chosen entry, and a code of 0 adds nothing.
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
        ' Reset after every change, so only the one change right after a clear is skipped.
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
        ' Header clicks (RowIndex -1) are ignored. The action is chosen by the clicked column's
        ' DataPropertyName.
        If DgAtt.RowCount <= 0 Or e.RowIndex < 0 Then Exit Sub
        If DgAtt.Columns(e.ColumnIndex).DataPropertyName = "BtnDel" Then
            EliminarAttendant(DgAtt.Rows(e.RowIndex).Cells("G19Att").Value)
            MostrarError()
        End If
    End Sub

    Private Sub DgCus_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgCus.CellClick
        If DgCus.RowCount <= 0 Or e.RowIndex < 0 Then Exit Sub
        If DgCus.Columns(e.ColumnIndex).DataPropertyName = "BtnDel" Then
            EliminarCustomer(DgCus.Rows(e.RowIndex).Cells("G19Cus").Value)
            MostrarError()
        ElseIf DgCus.Columns(e.ColumnIndex).DataPropertyName = "BtnMod" Then
            ModificarCustomer(DgCus.Rows(e.RowIndex).Cells("G19Cus").Value)
        End If
    End Sub

    Private Sub DTPDate_ValueChanged(sender As Object, e As EventArgs) Handles DTPDate.ValueChanged
        LblDia.Text = ClinDTMem.wSemana(DTPDate.Value.DayOfWeek)
    End Sub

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
