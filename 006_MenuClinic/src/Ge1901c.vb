''' <summary>
''' Records one customer's arrival at an appointment. PrgGe1901c receives the appointment and
''' customer already located, shows them, proposes the current time and opens the dialog. On
''' confirm, the form validates the hour, writes the customer's step and note, and then recomputes
''' the appointment's overall step from all its customers. wStep, PrgTitulo and the Valida_Hora hook
''' are protected or overridable, so a derived form can reuse the same flow for a different step and
''' time field. PrgGe1901c must run first because it sets wg19, which every handler uses.
''' </summary>
Public Class Ge1901c
    Protected wg19 As ClGes19App = Nothing

    Protected PrgTitulo As String = "The Customer Arrived"
    Protected TxtError As String = ""
    ''' <summary>
    ''' Step written to this customer's row on confirm. It is 1 here; a derived form changes it
    ''' before PrgGe1901c runs.
    ''' </summary>
    Protected wStep As Integer = 1
    Private HayError As Boolean = False

    Public Sub PrgGe1901c(ByRef pwg19 As ClGes19App)
        Me.Text = Me.Name & ",  Operator: " & SegLanmedex.Wp03a.P03aNombre.Trim & ", Level: " & SegLanmedex.Wp03a.P03aNIV
        LblTitulo.Text = PrgTitulo & ".  Id: " & pwg19.G19Ide
        '===> Recibe la cita y el cliente ya ubicados (BuscarEnDt) en Ge1908a
        wg19 = pwg19
        TxtApp.Text = wg19.G19Date & "  " & wg19.G19Tim1 & " - " & wg19.G19Tim1E & "  (" & wg19.G19Min1 & " min.)  " & wg19.G11NamAtt.Trim
        TxtCus.Text = wg19.G19Cus & "  " & wg19.G11NamCus.Trim
        ' Se propone la hora actual.
        Dim wHH As String = "" : Dim wMM As String = ""
        ' The current time is split into separate hour and minute boxes so the operator can
        ' correct either part. The KeyPress filter limits both boxes to digits.
        ClinDTMem.SepararHHMMenHHyMM(ClinDTMem.GivmeTheTime(), wHH, wMM)
        TxtHoraHH.Text = wHH
        TxtHoraMM.Text = wMM
        TxtG19Tex2.Text = wg19.G19Tex2.Trim
        TxtMsg.Text = "Use Military format. (01 to 24 Hours)"
        Me.ShowDialog()
    End Sub

    Private Sub MostrarError()
        ' Background turns maroon only when HayError is set. TxtError is cleared afterwards so the
        ' next validation starts empty.
        TxtMsg.Text = TxtError
        If HayError Then
            TxtMsg.BackColor = Color.Maroon
        Else
            TxtMsg.BackColor = LblTitulo.BackColor
        End If
        TxtError = ""
    End Sub

    Private Sub ValidaTodo()
        ' The flags are reset on every call, so an earlier failure does not block a corrected
        ' retry.
        HayError = False
        TxtError = ""
        Dim wHH As String = TxtHoraHH.Text : Dim wMM As String = TxtHoraMM.Text
        Valida_Hora(wHH, wMM)
        ' Any text left in TxtError by the hook counts as a failed time, whatever the hook
        ' returned.
        If TxtError.Length > 0 Then
            HayError = True
            TxtHoraHH.Focus()
        End If
        ' The note is stored even when the time fails. An empty note is saved as "N/C".
        wg19.G19Tex2 = TxtG19Tex2.Text.Trim
        If wg19.G19Tex2.Length < 1 Then wg19.G19Tex2 = "N/C"
        MostrarError()
    End Sub

    ''' <summary>The arrival time; Ge1901d takes the start time instead.</summary>
    Protected Overridable Sub Valida_Hora(ByRef wHH As String, ByRef wMM As String)
        ClinDTMem.Valida_Horas_Minutos_RetornaHHMM(wHH, wMM, wg19.G19Tim2, TxtError, "M")
    End Sub

    Private Sub GrabarStepG()
        ' El estado de la cita es el menor de sus clientes.
        Dim wDt As DataTable = Conex.LeerLibre("Select Min(G19Step) as G19Step From Ges19Cus Where G19Ide = " & wg19.G19Ide)
        If wDt.Rows.Count < 1 Then Exit Sub
        ' No rows, or a NULL minimum, leaves the appointment header untouched.
        If IsDBNull(wDt.Rows(0)("G19Step")) Then Exit Sub
        wg19.G19StepG = wDt.Rows(0)("G19Step")
        ClinDTMem.wg03s.Buscar_Step_Texto(wg19.G19StepG, wg19.G19Tex0G)
        wg19.strTabla = "Ges19App"
        ' Single quotes in the step text are doubled so the SQL literal stays intact.
        wg19.strValores = "G19StepG = " & wg19.G19StepG & "; G19Tex0G = '" & Replace(wg19.G19Tex0G, "'", "''") & "'"
        wg19.strFiltro = "G19IDE = " & wg19.G19Ide
        wg19.ModificarInterno()
    End Sub

    Private Sub BtnIns19_Click(sender As Object, e As EventArgs) Handles BtnIns19.Click
        ValidaTodo()
        If HayError Then Exit Sub
        wg19.G19Step = wStep
        ' The filter names both the appointment and the customer, so only this customer's row is
        ' written.
        wg19.strFiltro = "G19IDE = " & wg19.G19Ide & " and G19Cus = " & wg19.G19Cus
        wg19.ModificarRegCus()
        ' The header is recomputed only after the customer write succeeds. IOerror is checked
        ' after both steps, so either failure keeps the form open with a message.
        If wg19.IOerror = False Then GrabarStepG()
        If wg19.IOerror Then
            TxtError = "Error Writing the Appointment"
            HayError = True
            MostrarError()
            Exit Sub
        End If
        Me.Close()
    End Sub

    Private Sub SoloNumeros_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtHoraHH.KeyPress, TxtHoraMM.KeyPress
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
