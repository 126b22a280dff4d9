Imports SaguComun

Public Class Cc8201a
    Dim ww75p As ClTdc75
    Dim ww11c As ClClt11a
    Dim ww12c As ClClt12a
    Dim TxtError As String = ""
    Dim HayError As Boolean = False
    Dim RegGrabados As Integer = 0
    Dim FechaPrc As String = ""
    Dim WrkDate As Date = CDate(ClinDTMem.wg00.G00Hoy)

    Public Sub PrgCc8201a()
        Me.Text = Me.Name & ", Operador: " & SegSagu.Wp03a.P03aNombre.Trim & _
                  ", Nivel: " & SegSagu.Wp03a.P03aNIV
        ' Each step runs only while no earlier step has reported an error, because Mostrar_Error
        ' sets HayError. On error the form closes without being shown.
        If HayError = False Then Me.Valida_Operador()
        If HayError = False Then Me.UbicarCon01()
        If HayError = False Then
            Me.ShowDialog()
        Else
            Me.Close()
        End If
    End Sub

    Private Sub Valida_Operador()
        ' Only operators of level 1 or lower may generate entries.
        If SegSagu.Wp03a.P03aNIV > 1 Then
            TxtError = "Operator Level must be less or Equal 1 "
            Mostrar_Error()
        End If
    End Sub


    Private Sub UbicarCon01()
        If ConDtMem.wCon01c Is Nothing Then ConDtMem.CargarCon01()
        ' Clamp the period to 1..12 so the date built below always has a valid month.
        If ConDtMem.wCon01c.C01Pdo < 1 Then ConDtMem.wCon01c.C01Pdo = 1
        If ConDtMem.wCon01c.C01Pdo > 12 Then ConDtMem.wCon01c.C01Pdo = 12
        Dim wTxtMes As String = CStr(ConDtMem.wCon01c.C01Pdo)
        If wTxtMes.Length < 2 Then wTxtMes = "0" & wTxtMes
        ' This is the first day of the open period. For example, year 2024 and period 2 give
        ' "2024-02-01".
        Dim wDate As String = ConDtMem.wCon01c.C01Ejr & "-" & wTxtMes & "-01"
        WrkDate = CDate(wDate)
        ' The first day of the next month minus one day is the period's last day, so 2024-03-01
        ' becomes 2024-02-29.
        WrkDate = WrkDate.AddMonths(1)
        WrkDate = WrkDate.AddDays(-1)
        DtpFechaPrc.Value = WrkDate
    End Sub

    Private Sub Mostrar_Error()
        HayError = True
        MessageBox.Show(TxtError, LblTit.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    '----------------------------------------------------------------
    '-------------- Load Data
    '----------------------------------------------------------------

    Private Sub Valdate()
        ' The time of day is dropped so the cutoff is a plain date, kept as yyyy-MM-dd in
        ' FechaPrc.
        WrkDate = DtpFechaPrc.Value.Date
        FechaPrc = String.Format("{0:yyyy-MM-dd}", WrkDate)
    End Sub

    Private Sub Generar_Asientos()
        Me.Cursor = Cursors.WaitCursor

        Me.Cargar_Parametros()
        ' With no posting parameters, no invoices or collections are processed.
        If ww75p.Dt75.Rows.Count < 1 Then Exit Sub

        Me.Cargar_Facturas()
        Me.Cargar_Cobranza()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Cargar_Parametros()
        ww75p = New ClTdc75
        ww75p.Q75Sys = Conex.parSistema
        ww75p.LeeReg()
    End Sub

    Private Sub Cargar_Facturas()
    End Sub

    Private Sub Cargar_Cobranza()
    End Sub


    Private Sub Cargar_Cuentas(ByRef pSig As String)
    End Sub

    Private Sub Ini_Bar(ByRef pCant As Integer)
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = pCant
        ProgressBar1.Step = 0
        ProgressBar1.Value = 0
    End Sub

    Private Sub BtnGrabar_Click(sender As Object, e As EventArgs) Handles BtnGrabar.Click
        Valdate()
        TxtError = "Esta seguro que quiere Generar Asientos Contables " & vbCrLf &
                  "Hasta el dia: " & String.Format("{0:MMM-dd-yyyy}", WrkDate) & " ?"
        Dim ResYN As DialogResult = MessageBox.Show(TxtError, LblTit.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If ResYN = System.Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        Generar_Asientos()

        TxtError = "Fin Generacion de Asientos Contables "
        MessageBox.Show(TxtError, LblTit.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)

        If ResYN = System.Windows.Forms.DialogResult.No Then
            Exit Sub
        End If
        Cursor = Cursors.Default
        Me.Close()
    End Sub

    Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub
End Class
