''' <summary>
''' Lets an operator edit an existing appointment held in the passed ClGes19App object. PrgGe1901b1
''' copies the record's fields into text boxes and the step combo, then shows the form modally.
''' ValidaTodo runs its checks in a fixed order and writes the parsed values back into
''' wg19App.wg19Cus. The first failure is reported through the shared TxtError/HayError pair. Saving
''' calls ModificarReg only when no error remains, and PuedeMostrar keeps the combo's change handler
''' from acting while the code itself moves the selection.
''' </summary>
Public Class Ge1901b1
    Dim wg19App As ClGes19App = Nothing
    Dim PrgTitulo As String = "Modify Appointmen (AT YOUR OWN RISK)"
    Dim HayError As Boolean = False
    ''' <summary>
    ''' False while the combo is being filled or positioned in code, so SelectedIndexChanged ignores
    ''' those selection changes.
    ''' </summary>
    Dim PuedeMostrar As Boolean = False
    Dim TxtError As String = ""
    Dim wresp As DialogResult
    Dim SavIde As Int32 = 0

    Public Function PrgGe1901b1(ByRef pwg19IApp As ClGes19App) As String

        Text = Me.Name & ", Operador: " & SegLanmedex.Wp03a.P03aNombre.Trim & ", Nivel: " & SegLanmedex.Wp03a.P03aNIV & "      ( Powered by: vendor.example )"

        PrgTitulo = Me.Name & "-" & PrgTitulo

        '===> Recibe Parámetros
        wg19App = pwg19IApp

        ' Bound before the record is loaded because ApuntarCombo selects an item from this source;
        ' any selection event raised here is ignored since PuedeMostrar is still False.
        ComboStep.DataSource = ClinDTMem.wg03s.Dt03s

        MostrarDatosDelAppointment()

        '===> Avisa que si ya puede mostrar.
        PuedeMostrar = True
        ' When G19CanCus is 0 or 1 the combo stays disabled, so the step loaded from the record
        ' cannot be changed here.
        If wg19App.G19CanCus < 2 Then
            ComboStep.Enabled = False
        End If

        TxtMsg.Text = "Use Military format. (01 to 24 Hours)"

        ' Blocks until the form closes; "Ok" comes back whether the record was saved or the user
        ' left with Exit.
        ShowDialog()
        Return "Ok"

    End Function

    ''' <summary>
    ''' Each check runs only if the earlier ones passed, so TxtError holds one message and focus
    ''' lands on the first bad field; checks that already passed have written their values into
    ''' wg19Cus.
    ''' </summary>
    Private Sub ValidaTodo()
        TxtError = ""
        HayError = False
        Cursor = Cursors.WaitCursor
        If HayError = False Then ValidaHora2()
        If HayError = False Then ValidaHora3()
        If HayError = False Then ValidaMinu2()
        If HayError = False Then ValidaMinu3()
        If HayError = False Then ValidaFact()
        If HayError = False Then ValidaTexto2()
        Cursor = Cursors.Default
        MostrarError()
    End Sub

    Private Sub MostrarError()

        TxtMsg.Text = TxtError.Trim
        ' An empty message clears HayError, so the flag alone never paints the message box as an
        ' error.
        If TxtMsg.Text.Length < 1 Then
            HayError = False
        End If

        If HayError Then
            TxtMsg.BackColor = Color.Maroon
        Else
            TxtMsg.BackColor = LblTit.BackColor
        End If


        ' Cleared after display so the next validation pass or handler starts with no leftover
        ' text.
        TxtError = ""

    End Sub

    Private Sub MostrarDatosDelAppointment()
        TxtCodCus.Text = wg19App.wg19Cus.G19Cus
        TxtNamCus.Text = wg19App.wg19Cus.G11NamCus
        TxtG19Tex2.Text = wg19App.wg19Cus.G19Tex2
        ' The Text properties are passed ByRef, so the hour and minute parts split from the stored
        ' "HH:MM" are copied back into the boxes.
        MostrarHoraHHMM(wg19App.wg19Cus.G19Tim2, TxtG19Tim2HH.Text, TxtG19Tim2MM.Text)
        MostrarHoraHHMM(wg19App.wg19Cus.G19Tim3, TxtG19Tim3HH.Text, TxtG19Tim3MM.Text)
        TxtG19Min2.Text = wg19App.wg19Cus.G19Min2
        MostrarHoraHHMM(wg19App.wg19Cus.G19Tim4, TxtG19Tim4HH.Text, TxtG19Tim4MM.Text)
        TxtG19Min3.Text = wg19App.wg19Cus.G19Min3
        TxtG19Fact.Text = wg19App.wg19Cus.G19Fact
        TxtG19Step.Text = wg19App.wg19Cus.G19Step
        TxtG19Tex0.Text = wg19App.wg19Cus.G19Tex0.Trim
        ApuntarCombo(ComboStep, wg19App.wg19Cus.G19Step)
        ' If the record has no step description, it is looked up by step number into G19Tex0 and
        ' the combo is pointed again.
        If TxtG19Tex0.Text.Length < 1 Then
            ClinDTMem.wg03s.Buscar_Step_Texto(wg19App.wg19Cus.G19Step, wg19App.wg19Cus.G19Tex0)

            TxtG19Tex0.Text = wg19App.wg19Cus.G19Tex0.Trim
            ApuntarCombo(ComboStep, wg19App.wg19Cus.G19Step)
        End If

    End Sub
    Private Sub ApuntarCombo(ByRef wCombo As ComboBox, ByRef wValue As Int32)

        PuedeMostrar = False
        ClinDTMem.wg03s.Buscar_Step_ComboBox(wCombo, wValue)
        PuedeMostrar = True

    End Sub
    ''' <summary>
    ''' For example "09:30" gives hour "09" and minute "30", while "9" with no colon gives "9" and
    ''' leaves the minutes at "0".
    ''' </summary>
    Private Sub MostrarHoraHHMM(ByRef pHHMM As String, ByRef pHora As String, ByRef pMinu As String)
        pHora = "0"
        pMinu = "0"
        Dim Vec() As String = Split(pHHMM, ":")
        pHora = Vec(0)
        If Vec.Length > 1 Then
            pMinu = Vec(1)
        End If
    End Sub

    Private Sub ValidaHora2()
        ' The helper checks both boxes, writes the combined time into G19Tim2 and puts any message
        ' into TxtError.
        ClinDTMem.Valida_Horas_Minutos_RetornaHHMM(TxtG19Tim2HH.Text, TxtG19Tim2MM.Text, wg19App.wg19Cus.G19Tim2, TxtError, "M")
        If TxtError.Length > 0 Then
            HayError = True
            TxtG19Tim2HH.Focus()
        End If
    End Sub
    Private Sub ValidaHora3()
        ClinDTMem.Valida_Horas_Minutos_RetornaHHMM(TxtG19Tim3HH.Text, TxtG19Tim3MM.Text, wg19App.wg19Cus.G19Tim3, TxtError, "M")
        If TxtError.Length > 0 Then
            HayError = True
            TxtG19Tim3HH.Focus()
        End If
    End Sub
    Private Sub ValidaMinu2()
        wg19App.wg19Cus.G19Min2 = 0
        If TxtG19Min2.Text.Length > 0 Then
            ' The box text is converted implicitly; the KeyPress filter keeps typed input to
            ' digits.
            wg19App.wg19Cus.G19Min2 = TxtG19Min2.Text
        End If
        If wg19App.wg19Cus.G19Min2 < 1 Then
            TxtError = "Qtty Minutes in Service Can't be zero"
            HayError = True
            TxtG19Min2.Focus()
        Else
            ' The end time is derived from the start time plus the service minutes, and its boxes
            ' are refreshed so the user sees the result.
            wg19App.wg19Cus.G19Tim4 = ClinDTMem.SumarMinutosAHoras(wg19App.wg19Cus.G19Tim3, wg19App.wg19Cus.G19Min2)
            MostrarHoraHHMM(wg19App.wg19Cus.G19Tim4, TxtG19Tim4HH.Text, TxtG19Tim4MM.Text)
        End If

    End Sub
    Private Sub ValidaMinu3()
        wg19App.wg19Cus.G19Min3 = 0
        If TxtG19Min3.Text.Length > 0 Then
            wg19App.wg19Cus.G19Min3 = TxtG19Min3.Text
        End If
    End Sub
    Private Sub ValidaFact()
        wg19App.wg19Cus.G19Fact = 0
        If TxtG19Fact.Text.Length > 0 Then
            wg19App.wg19Cus.G19Fact = TxtG19Fact.Text
        End If
    End Sub

    Private Sub ValidaTexto2()

        TxtG19Tex2.Text = TxtG19Tex2.Text.Trim
        If TxtG19Tex2.Text.Length < 1 Then
            ' A blank note is stored as "N/C" rather than an empty string.
            wg19App.wg19Cus.G19Tex2 = "N/C"
        Else
            wg19App.wg19Cus.G19Tex2 = TxtG19Tex2.Text
        End If

    End Sub
    Private Sub SoloNumeros_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtG19Tim2HH.KeyPress, TxtG19Tim2MM.KeyPress, TxtG19Tim3HH.KeyPress, TxtG19Tim3MM.KeyPress, TxtG19Tim4HH.KeyPress, TxtG19Tim4MM.KeyPress, TxtG19Min2.KeyPress, TxtG19Min3.KeyPress, TxtG19Fact.KeyPress
        Dim car As Char = e.KeyChar
        '==> Acepte solo Números y tecla BackSpace
        If (car >= "0"c AndAlso car <= "9"c) Or car = Chr(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub ComboStep_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboStep.SelectedIndexChanged
        If PuedeMostrar Then
            TxtG19Step.Text = ComboStep.SelectedValue

            wg19App.wg19Cus.G19Step = TxtG19Step.Text
            ' Steps of 20 or more are rejected: the step resets to 0 and saving stays disabled
            ' until a lower step is chosen.
            If wg19App.wg19Cus.G19Step >= 20 Then
                wg19App.wg19Cus.G19Step = 0
                TxtError = "Step Status Must less than 20 Value."
                HayError = True

                MostrarError()
                BtnIns19.Enabled = False
            Else
                BtnIns19.Enabled = True

                ClinDTMem.wg03s.Buscar_Step_Texto(wg19App.wg19Cus.G19Step, wg19App.wg19Cus.G19Tex0)

                TxtG19Tex0.Text = wg19App.wg19Cus.G19Tex0
            End If

        End If

    End Sub

    Private Sub BtnIns19_Click(sender As Object, e As EventArgs) Handles BtnIns19.Click

        ValidaTodo()

        ' The record is written and the form closed only after every check passes; on error the
        ' form stays open to fix the marked field.
        If HayError = False Then
            wg19App.wg19Cus.ModificarReg()

            Me.Close()
        End If


    End Sub

    Private Sub BtnEnter_Click(sender As Object, e As EventArgs) Handles BtnEnter.Click
        ' Validates and refreshes the computed end time without saving the record.
        ValidaTodo()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
