''' <summary>
''' Edits one customer's status in an appointment: the step, arrival and service-start times,
''' minutes and note. A separate entry point, PrgMarca_Done, marks a row done without the dialog.
''' PrgGe1901b2 binds the step list, then CargarCita reads the appointment and narrows wg19 to the
''' row of SavCus before the dialog opens. Save runs the validation chain into wg19, and
''' GrabarStatus writes according to the chosen step, then recomputes the appointment-level step as
''' the minimum over its customers. PuedeMostrar keeps the combo's change handler from proposing the
''' current time while the form is loading.
''' </summary>
Public Class Ge1901b2
    Private wg19 As ClGes19App = Nothing

    Private PrgTitulo As String = "Customer Status in the Appointment"
    Private TxtError As String = ""
    Private HayError As Boolean = False
    ''' <summary>
    ''' Stays False while CargarCita sets the combo, so stored times are not replaced by the current
    ''' time during loading.
    ''' </summary>
    Private PuedeMostrar As Boolean = False
    Private SavIde As Integer = 0
    Private SavCus As Integer = 0

    ''' <summary>
    ''' Marca como terminada (Step 5) la cita pIde del cliente pCus (0 = todos), tomando la fila de
    ''' la lista que el llamador ya tiene cargada en pwg19.Dt19App. El objeto del llamador no se
    ''' modifica.
    ''' </summary>
    Public Sub PrgMarca_Done(ByRef pwg19 As ClGes19App, pIde As Integer, pCus As Integer)
        SavIde = pIde
        SavCus = pCus
        wg19 = New ClGes19App
        ' Looks for the row matching both the Id and the customer. With no match it exits without
        ' a message.
        Dim wFilas() As DataRow = pwg19.Dt19App.Select("G19Ide = " & pIde & " and G19Cus = " & pCus)
        If wFilas.Length < 1 Then Exit Sub
        wg19.CargarRegistro(wFilas(0))
        If wg19.G19Step >= 5 Then
            MessageBox.Show("The Appointment " & pIde & " is already Closed: " & wg19.G19Tex0.Trim, Me.Name, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        ' Only an explicit Yes goes ahead; any other answer leaves the appointment as is.
        If MessageBox.Show("Mark as Done the Appointment: " & pIde & ", " & wg19.G11NamCus.Trim & " ?", Me.Name, MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub
        wg19.MarcarCita_Done(pCus)
    End Sub

    Public Sub PrgGe1901b2(pIde As Integer, pCus As Integer)
        Me.Text = Me.Name & ",  Operator: " & SegLanmedex.Wp03a.P03aNombre.Trim & ", Level: " & SegLanmedex.Wp03a.P03aNIV
        SavIde = pIde
        SavCus = pCus
        LblTitulo.Text = PrgTitulo & ".  Id: " & SavIde

        ComboStep.DisplayMember = "G03SUnido"
        ComboStep.ValueMember = "G03StepN"
        ComboStep.DataSource = ClinDTMem.wg03s.Dt03s

        CargarCita()
        MostrarError()
        PuedeMostrar = True
        If HayError = False Then TxtMsg.Text = "Use Military format. (01 to 24 Hours)"
        Me.ShowDialog()
    End Sub

    Private Sub CargarCita()
        wg19 = New ClGes19App
        wg19.G19Ide = SavIde
        wg19.LeeSinAtt()
        ' BuscarEnDt positions wg19 on the row for SavCus. If that customer is not in the
        ' appointment, Existe turns False and the same error path follows.
        If wg19.Existe Then wg19.BuscarEnDt(wg19.Dt19App, SavIde, SavCus)
        If wg19.Existe = False Then
            TxtError = "The Appointment Id: " & SavIde & ", Customer: " & SavCus & " Does Not Exist"
            HayError = True
            BtnIns19.Enabled = False
            Exit Sub
        End If
        ' Sets G19CanCus, which GrabarStatus uses after a cancellation to decide whether to update
        ' the appointment-level step.
        wg19.LeeCanCus()

        TxtApp.Text = wg19.G19Date & "  " & wg19.G19Tim1 & " - " & wg19.G19Tim1E & "  (" & wg19.G19Min1 & " min.)  " & wg19.G11NamAtt.Trim
        TxtCodCus.Text = wg19.G19Cus
        TxtNamCus.Text = wg19.G11NamCus.Trim
        MostrarHHMM(wg19.G19Tim2, TxtG19Tim2HH, TxtG19Tim2MM)
        MostrarHHMM(wg19.G19Tim3, TxtG19Tim3HH, TxtG19Tim3MM)
        MostrarHHMM(wg19.G19Tim4, TxtG19Tim4HH, TxtG19Tim4MM)
        TxtG19Min2.Text = wg19.G19Min2
        TxtG19Min2a.Text = wg19.G19Min2a
        TxtG19Min3.Text = wg19.G19Min3
        TxtG19Tex2.Text = wg19.G19Tex2.Trim
        ClinDTMem.wg03s.Buscar_Step_ComboBox(ComboStep, wg19.G19Step)
        ' Shows the stored step and text, separately from the combo selection.
        TxtG19Step.Text = wg19.G19Step & ": " & wg19.G19Tex0.Trim
    End Sub

    Private Sub MostrarHHMM(pHHMM As String, pHora As TextBox, pMinu As TextBox)
        Dim wHH As String = "" : Dim wMM As String = ""
        ClinDTMem.SepararHHMMenHHyMM(pHHMM, wHH, wMM)
        pHora.Text = wHH
        pMinu.Text = wMM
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

    Private Sub ValidaTodo()
        HayError = False
        TxtError = ""
        If HayError = False Then ValidaStep()
        ' wg19's fields are passed ByRef, so the helper writes the validated time straight into
        ' them.
        If HayError = False Then ValidaHora(TxtG19Tim2HH, TxtG19Tim2MM, wg19.G19Tim2)
        If HayError = False Then ValidaHora(TxtG19Tim3HH, TxtG19Tim3MM, wg19.G19Tim3)
        If HayError = False Then ValidaMinutos()
        If HayError = False Then ValidaTexto2()
        MostrarError()
    End Sub

    Private Sub ValidaStep()
        If ComboStep.SelectedIndex < 0 Then
            TxtError = "Select the Step Status"
            HayError = True
            Exit Sub
        End If
        ' Takes the value from the G03StepN column.
        wg19.G19Step = ComboStep.SelectedValue
        ' Los Steps de 20 en adelante son de tiempo no disponible (Ges19Blk).
        If wg19.G19Step >= 20 Then
            TxtError = "Step Status Must less than 20 Value."
            HayError = True
        End If
    End Sub

    Private Sub ValidaHora(pHora As TextBox, pMinu As TextBox, ByRef pHHMM As String)
        Dim wHH As String = pHora.Text : Dim wMM As String = pMinu.Text
        ClinDTMem.Valida_Horas_Minutos_RetornaHHMM(wHH, wMM, pHHMM, TxtError, "M")
        If TxtError.Length > 0 Then
            HayError = True
            pHora.Focus()
        End If
    End Sub

    Private Sub ValidaMinutos()
        wg19.G19Min2 = 0 : wg19.G19Min2a = 0
        If TxtG19Min2.Text.Length > 0 Then wg19.G19Min2 = TxtG19Min2.Text
        If TxtG19Min2a.Text.Length > 0 Then wg19.G19Min2a = TxtG19Min2a.Text
        ' Minutos a facturar = en servicio + adicionales; la hora final = inicio + en servicio.
        wg19.G19Min3 = wg19.G19Min2 + wg19.G19Min2a
        TxtG19Min3.Text = wg19.G19Min3
        wg19.G19Tim4 = ClinDTMem.SumarMinutosAHoras(wg19.G19Tim3, wg19.G19Min2)
        MostrarHHMM(wg19.G19Tim4, TxtG19Tim4HH, TxtG19Tim4MM)
        ' Zero service minutes are rejected only at step 5; other steps accept 0.
        If wg19.G19Step = 5 And wg19.G19Min2 < 1 Then
            TxtError = "Qtty Minutes in Service Can't be zero"
            HayError = True
            TxtG19Min2.Focus()
        End If
    End Sub

    Private Sub ValidaTexto2()
        wg19.G19Tex2 = TxtG19Tex2.Text.Trim
        ' An empty note is stored as "N/C".
        If wg19.G19Tex2.Length < 1 Then wg19.G19Tex2 = "N/C"
    End Sub

    Private Sub GrabarStatus()
        ' 0 reabre, 6 o mas cancela; los demas pasos se graban tal cual.
        If wg19.G19Step = 0 Then
            wg19.ReactivarCita(SavCus)
        ElseIf wg19.G19Step >= 6 Then
            wg19.MarcarCita_Cancelada(wg19.G19Step, SavCus)
            ' With a single customer, GrabarStepG is not called after a cancellation.
            If wg19.G19CanCus >= 2 Then GrabarStepG()
        Else
            wg19.strFiltro = "G19IDE = " & SavIde & " and G19Cus = " & SavCus
            wg19.ModificarRegCus()
            GrabarStepG()
        End If
        ' IOerror is checked once, after whichever branch ran.
        If wg19.IOerror Then
            TxtError = "Error Writing the Appointment"
            HayError = True
        End If
    End Sub

    Private Sub GrabarStepG()
        ' El estado de la cita es el menor de sus clientes.
        Dim wDt As DataTable = Conex.LeerLibre("Select Min(G19Step) as G19Step From Ges19Cus Where G19Ide = " & SavIde)
        If wDt.Rows.Count < 1 Then Exit Sub
        ' With no rows or a null minimum (no customers), the header is left unchanged.
        If IsDBNull(wDt.Rows(0)("G19Step")) Then Exit Sub
        wg19.G19StepG = wDt.Rows(0)("G19Step")
        ClinDTMem.wg03s.Buscar_Step_Texto(wg19.G19StepG, wg19.G19Tex0G)
        wg19.strTabla = "Ges19App"
        ' Single quotes in the step text are doubled so the text stays inside its quotes in the
        ' update.
        wg19.strValores = "G19StepG = " & wg19.G19StepG & "; G19Tex0G = '" & Replace(wg19.G19Tex0G, "'", "''") & "'"
        wg19.strFiltro = "G19IDE = " & SavIde
        wg19.ModificarInterno()
    End Sub

    Private Sub ComboStep_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboStep.SelectedIndexChanged
        If PuedeMostrar = False Then Exit Sub
        If ComboStep.SelectedIndex < 0 Then Exit Sub
        Dim wStep As Integer = ComboStep.SelectedValue
        Dim wTex As String = ""
        ClinDTMem.wg03s.Buscar_Step_Texto(wStep, wTex)
        TxtG19Step.Text = wStep & ": " & wTex
        ' Al pasar a Step 1 (llego) o 2 (en servicio) se propone la hora actual.
        If wStep = 1 Then MostrarHHMM(ClinDTMem.GivmeTheTime(), TxtG19Tim2HH, TxtG19Tim2MM)
        If wStep = 2 Then MostrarHHMM(ClinDTMem.GivmeTheTime(), TxtG19Tim3HH, TxtG19Tim3MM)
    End Sub

    ''' <summary>
    ''' Validation errors were already shown by ValidaTodo. A write error is shown here, and the
    ''' form closes only when both pass.
    ''' </summary>
    Private Sub BtnIns19_Click(sender As Object, e As EventArgs) Handles BtnIns19.Click
        ValidaTodo()
        If HayError Then Exit Sub
        GrabarStatus()
        If HayError Then
            MostrarError()
            Exit Sub
        End If
        Me.Close()
    End Sub

    Private Sub BtnEnter_Click(sender As Object, e As EventArgs) Handles BtnEnter.Click
        ValidaTodo()
    End Sub

    Private Sub SoloNumeros_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtG19Tim2HH.KeyPress, TxtG19Tim2MM.KeyPress, TxtG19Tim3HH.KeyPress, TxtG19Tim3MM.KeyPress, TxtG19Min2.KeyPress, TxtG19Min2a.KeyPress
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
