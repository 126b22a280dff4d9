' A form that turns a company's receivable documents and payments, up to a chosen cutoff date,
' into automatic accounting voucher lines. On opening it checks the operator's level and presets
' the date picker to the last day of the current fiscal period. On confirmation it loads the
' transaction settings, then handles invoices and then payments. For each document it writes up to
' three lines whose account, side, concept and sign come from that transaction's setting. Each
' batch is saved with its headers before its documents are marked, and the form then closes.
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
    Dim ww16 As MenuCont.clCon16
    Dim ww17 As MenuCont.clCon17
    Dim wMonto As Decimal = 0

    ''' <summary>
    ''' Steps run in order and stop at the first one that calls Mostrar_Error, so a rejected
    ''' operator never gets the period date and the form closes instead of opening.
    ''' </summary>
    Public Sub PrgCc8201a()
        Me.Text = Me.Name & ", Operador: " & SegSagu.Wp03a.P03aNombre.Trim & _
                  ", Nivel: " & SegSagu.Wp03a.P03aNIV
        If HayError = False Then Me.Valida_Operador()
        If HayError = False Then Me.UbicarCon01()
        If HayError = False Then
            Me.ShowDialog()
        Else
            Me.Close()
        End If
    End Sub

    Private Sub Valida_Operador()
        ' Only operators of level 1 or lower may run the generation.
        If SegSagu.Wp03a.P03aNIV > 1 Then
            TxtError = "Operator Level must be less or Equal 1 "
            Mostrar_Error()
        End If
    End Sub


    Private Sub UbicarCon01()
        If ConDtMem.wCon01c Is Nothing Then ConDtMem.CargarCon01()
        ' The period is forced into 1..12, so a period of 0 is handled as January.
        If ConDtMem.wCon01c.C01Pdo < 1 Then ConDtMem.wCon01c.C01Pdo = 1
        If ConDtMem.wCon01c.C01Pdo > 12 Then ConDtMem.wCon01c.C01Pdo = 12
        Dim wTxtMes As String = CStr(ConDtMem.wCon01c.C01Pdo)
        ' The month is padded to two digits so the text always reads year-month-day.
        If wTxtMes.Length < 2 Then wTxtMes = "0" & wTxtMes
        Dim wDate As String = ConDtMem.wCon01c.C01Ejr & "-" & wTxtMes & "-01"
        WrkDate = CDate(wDate)
        ' The first of the period plus one month, minus one day, is the period's last day. For
        ' example, period 2 gives "Y-02-01", then "Y-03-01", then the 28th or 29th of February.
        WrkDate = WrkDate.AddMonths(1)
        WrkDate = WrkDate.AddDays(-1)
        DtpFechaPrc.Value = WrkDate
    End Sub

    Private Sub Mostrar_Error()
        ' HayError stays set, so PrgCc8201a skips its later steps.
        HayError = True
        MessageBox.Show(TxtError, LblTit.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    '----------------------------------------------------------------
    '-------------- Load Data
    '----------------------------------------------------------------

    Private Sub Valdate()
        ' The time part is dropped, and FechaPrc becomes the text cutoff used both to read
        ' documents and to mark them.
        WrkDate = DtpFechaPrc.Value.Date
        FechaPrc = String.Format("{0:yyyy-MM-dd}", WrkDate)
    End Sub

    Private Sub Generar_Asientos()
        Me.Cursor = Cursors.WaitCursor

        Me.Cargar_Parametros()
        ' Without any transaction settings, no document is read or marked.
        If ww75p.Dt75.Rows.Count < 1 Then Exit Sub

        ' Invoices and payments are saved as separate batches, in this order.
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
        ' Receivable documents of the company up to the cutoff that no voucher holds yet.
        ww11c = New ClClt11a
        ww11c.Lee_Para_Asientos_Contables(ConDtMem.wCon01c.C01Cia, FechaPrc)
        If Not ww11c.Existe Then Exit Sub
        Ini_Bar(ww11c.Dt11a.Rows.Count)
        ww17 = New MenuCont.clCon17
        For Each ww11c.dr In ww11c.Dt11a.Rows
            ww11c.CargarRegistro(ww11c.dr)
            Cargar_Documento(ww11c.C11Trn, ww11c.C11Ide, ww11c.C11Feh, ww11c.C11Net)
        Next
        ' Vouchers are written first, because the documents are marked from the saved lines.
        Grabar_Comprobantes()
        ww11c.Coloca_Comprobante_En_Clt11a(FechaPrc)
    End Sub

    Private Sub Cargar_Cobranza()
        ' Payments of the company up to the cutoff that no voucher holds yet.
        ww12c = New ClClt12a
        ww12c.Lee_Para_Asientos_Contables(ConDtMem.wCon01c.C01Cia, FechaPrc)
        If Not ww12c.Existe Then Exit Sub
        Ini_Bar(ww12c.Dt12a.Rows.Count)
        ww17 = New MenuCont.clCon17
        For Each ww12c.dr In ww12c.Dt12a.Rows
            ww12c.CargarRegistro(ww12c.dr)
            ' For payments the amount is C12Mon, while invoices use their net amount C11Net.
            Cargar_Documento(ww12c.C12Trn, ww12c.C12Ide, ww12c.C12Feh, ww12c.C12Mon)
        Next
        Grabar_Comprobantes()
        ww12c.Coloca_Comprobante_En_Clt12a(FechaPrc)
    End Sub

    ''' <summary>
    ''' The shared fields are filled once, and then each of the three entries swaps in its own
    ''' account, side and concept before Cargar_Cuentas adds its line. wMonto carries the amount to
    ''' that step.
    ''' </summary>
    Private Sub Cargar_Documento(pTrn As Integer, pIde As Integer, pFeh As String, pMon As Decimal)
        ' A document whose transaction has no setting gives no line and stays unmarked.
        ww75p.Ubicar_Trn(pTrn)
        If ww75p.Existe Then
            ww17.C17Cia = ConDtMem.wCon01c.C01Cia
            ww17.C17Tip = Val(ww75p.Q75Tip)
            ww17.C17Feh = pFeh
            ww17.C17FehR = pFeh
            ww17.C17Ref = pIde
            ww17.C17Sys = Conex.parSistema
            wMonto = pMon
            ww17.C17CtaL = ww75p.Q75Cta1 : ww17.C17DoH = ww75p.Q75DoH1 : ww17.C17Cpt = ww75p.Q75Txt1
            Cargar_Cuentas(ww75p.Q75Sig1)
            ww17.C17CtaL = ww75p.Q75Cta2 : ww17.C17DoH = ww75p.Q75DoH2 : ww17.C17Cpt = ww75p.Q75Txt2
            Cargar_Cuentas(ww75p.Q75Sig2)
            ww17.C17CtaL = ww75p.Q75Cta3 : ww17.C17DoH = ww75p.Q75DoH3 : ww17.C17Cpt = ww75p.Q75Txt3
            Cargar_Cuentas(ww75p.Q75Sig3)
        End If
        ' The bar advances for every document, matched or not, so it ends at the row count that
        ' Ini_Bar set as the maximum.
        ProgressBar1.Value += 1
    End Sub

    Private Sub Cargar_Cuentas(ByRef pSig As String)
        ' One line per entry with an account (an empty one is padded to zeros): the document's
        ' amount with the entry's sign, on the debit or credit side the entry gives.
        If Val(ww17.C17CtaL) = 0 Then Exit Sub
        ww17.C17Mon = wMonto
        ' Only a "-" sign flips the amount. With an amount of 150.00, "-" gives -150.00, and any
        ' other text keeps 150.00.
        If pSig.Trim = "-" Then ww17.C17Mon = wMonto * -1
        ww17.AgregaRegistroAlDt()
        RegGrabados += 1
    End Sub

    Private Sub Grabar_Comprobantes()
        ' The lines go to MenuCont's automatic vouchers (Con17Det), one header per date and type
        ' (Con16Cpb); the documents are then marked from the lines' C17Ref.
        If ww17.Dt17 Is Nothing Then Exit Sub
        ww17.Grabar_From_Dt_CliFac()
        ww17.Crea_DT_Para_Con16(ConDtMem.wCon01c.C01Cia)
        ww16 = New MenuCont.clCon16
        ww16.Crea_Con16_Desde_Con17_Grupo(ww17, "", SegSagu.Wp03a.P03aNombre)
    End Sub

    Private Sub Ini_Bar(ByRef pCant As Integer)
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = pCant
        ' The value is raised directly in Cargar_Documento, so no step size is used.
        ProgressBar1.Step = 0
        ProgressBar1.Value = 0
    End Sub

    Private Sub BtnGrabar_Click(sender As Object, e As EventArgs) Handles BtnGrabar.Click
        ' The date is read first, so the question shows the chosen cutoff and FechaPrc is set
        ' before generation.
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

        ' ResYN can only be Yes here, so the form always closes after one run.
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
