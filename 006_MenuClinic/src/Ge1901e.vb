''' <summary>
''' Closes the service of an appointment. Only the Id arrives, so the appointment and all its
''' customers are read first, and the current time is proposed as the end time. Service minutes run
''' from the start time G19Tim3 to the end time G19Tim4, and extra minutes typed by the operator are
''' added to them. Validation runs on open, on Enter and before saving; saving goes through
''' PasoFinalCitaOk, and the form closes only when no IO error is flagged. An unknown Id still opens
''' the dialog, showing the error with saving disabled.
''' </summary>
Public Class Ge1901e
    Private wg19 As ClGes19App = Nothing

    Private PrgTitulo As String = "End of the Service"
    Private TxtError As String = ""
    Private HayError As Boolean = False

    Public Sub PrgGe1901e(ByRef pwg19 As ClGes19App)
        Me.Text = Me.Name & ",  Operator: " & SegLanmedex.Wp03a.P03aNombre.Trim & ", Level: " & SegLanmedex.Wp03a.P03aNIV
        LblTitulo.Text = PrgTitulo & ".  Id: " & pwg19.G19Ide
        '===> Solo llega el Id: se lee la cita con todos sus clientes
        wg19 = pwg19
        ' LeeSinAtt fills the header fields and Dt19App, and sets Existe.
        wg19.LeeSinAtt()
        If wg19.Existe = False Then
            TxtError = "The Appointment Id: " & pwg19.G19Ide & " Does Not Exist"
            HayError = True
            BtnIns19.Enabled = False
            MostrarError()
            Me.ShowDialog()
            Exit Sub
        End If
        TxtApp.Text = wg19.G19Date & "  " & wg19.G19Tim1 & " - " & wg19.G19Tim1E & "  (" & wg19.G19Min1 & " min.)  " & wg19.G11NamAtt.Trim
        DgCus.AutoGenerateColumns = False
        DgCus.DataSource = wg19.Dt19App
        ' Se propone la hora actual como fin del servicio.
        Dim wHH As String = "" : Dim wMM As String = ""
        ClinDTMem.SepararHHMMenHHyMM(ClinDTMem.GivmeTheTime(), wHH, wMM)
        TxtHoraHH.Text = wHH
        TxtHoraMM.Text = wMM
        TxtG19Min2a.Text = "0"
        TxtG19Tex2.Text = wg19.G19Tex2.Trim
        ' Validating once at open shows the minute totals immediately. The format hint on the next
        ' line then replaces any message it produced.
        ValidaTodo()
        TxtMsg.Text = "Use Military format. (01 to 24 Hours)"
        Me.ShowDialog()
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
        Dim wHH As String = TxtHoraHH.Text : Dim wMM As String = TxtHoraMM.Text
        ' The validated end time goes into G19Tim4.
        ClinDTMem.Valida_Horas_Minutos_RetornaHHMM(wHH, wMM, wg19.G19Tim4, TxtError, "M")
        If TxtError.Length > 0 Then
            HayError = True
            TxtHoraHH.Focus()
        Else
            ' Minutos en servicio: desde el inicio del servicio (G19Tim3) hasta el fin.
            wg19.G19Min2 = ClinDTMem.RestarInicialFinal(wg19.G19Tim3, wg19.G19Tim4)
            wg19.G19Min2a = 0
            ' An empty extra box counts as 0. Otherwise the digits-only text is converted
            ' implicitly.
            If TxtG19Min2a.Text.Length > 0 Then wg19.G19Min2a = TxtG19Min2a.Text
            wg19.G19Min3 = wg19.G19Min2 + wg19.G19Min2a
            TxtG19Min2.Text = wg19.G19Min2
            TxtG19Min3.Text = wg19.G19Min3
            ' Zero or negative service time is rejected, but the computed totals stay on screen.
            If wg19.G19Min2 < 1 Then
                TxtError = "Qtty Minutes in Service Can't be zero"
                HayError = True
            End If
        End If
        ' The note is stored whether or not the time passed. An empty note becomes "N/C".
        wg19.G19Tex2 = TxtG19Tex2.Text.Trim
        If wg19.G19Tex2.Length < 1 Then wg19.G19Tex2 = "N/C"
        MostrarError()
    End Sub

    Private Sub BtnIns19_Click(sender As Object, e As EventArgs) Handles BtnIns19.Click
        ValidaTodo()
        If HayError Then Exit Sub
        ' PasoFinalCitaOk works with the minutes, end time and note that ValidaTodo has just set
        ' on wg19.
        wg19.PasoFinalCitaOk()
        If wg19.IOerror Then
            TxtError = "Error Writing the Appointment"
            HayError = True
            MostrarError()
            Exit Sub
        End If
        Me.Close()
    End Sub

    Private Sub BtnEnter_Click(sender As Object, e As EventArgs) Handles BtnEnter.Click
        ValidaTodo()
    End Sub

    ''' <summary>
    ''' Handles the extra-minutes box as well as the hour and minute boxes.
    ''' </summary>
    Private Sub SoloNumeros_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtHoraHH.KeyPress, TxtHoraMM.KeyPress, TxtG19Min2a.KeyPress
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
