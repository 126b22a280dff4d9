''' <summary>
''' Header of one voucher in process: type, date (which gives year and period) and concept. The
''' lines are entered in Ch1401b, which numbers, saves and posts the voucher on exit.
''' </summary>
Public Class Ch1401a
    ''' <summary>
    ''' The caller's voucher object; validation writes the accepted values straight into it, and
    ''' Ch1401b receives the same object.
    ''' </summary>
    Private ww14 As clCon14 = Nothing
    Private TxtError As String = ""
    Private HayError As Boolean
    ''' <summary>
    ''' Year and period given by the chosen date, filled by ValidaFecha.
    ''' </summary>
    Private w14Ejr As Integer = 0
    Private w14Pdo As Integer = 0

    ''' <summary>
    ''' Loads on demand the cached tables the checks use: types (Con08a), concepts (Con07) and the
    ''' calendar (Con02). It then copies the voucher into the controls and opens modally.
    ''' </summary>
    Public Sub ConCh1401a14(ByRef pww14 As clCon14)
        Me.Text = Me.Name + ",  Operador: " + SaguComun.SegSagu.Wp03a.P03aNombre.Trim + ", Nivel: " & SaguComun.SegSagu.Wp03a.P03aNIV
        ww14 = pww14
        If SaguComun.ConDTMem.wCon08a Is Nothing Then SaguComun.ConDTMem.CargarCon08a()
        If SaguComun.ConDTMem.wCon07c Is Nothing Then SaguComun.ConDTMem.CargarCon07()
        If SaguComun.ConDTMem.wCon02e Is Nothing Then SaguComun.ConDTMem.CargarCon02()
        ' The line editor Ch1401b works on the chart held in memory.
        If SaguComun.ConDTMem.wCon03a Is Nothing Then SaguComun.ConDTMem.CargarCon03()
        LblCia.Text = SaguComun.ConDTMem.wCon01c.C01Nom.Trim
        LblC14IdeCpb.Text = ww14.C14IdeCpb
        LblC14Cpb.Text = ww14.C14CPB
        LblEyP.Text = ww14.C14Ejr & " - " & ww14.C14Pdo
        ' A type of 0 leaves the box blank, so a new voucher asks for one.
        If ww14.C14Tip > 0 Then TxtC14Tip.Text = ww14.C14Tip
        LblC08Nom.Text = ww14.C08Nom.Trim
        TxtC07Nom.Text = ww14.C07Nom.Trim
        ' Only a full yyyy-MM-dd date (10 characters) is put in the picker; otherwise the picker
        ' keeps its own value.
        If ww14.C14Feh.Trim.Length = 10 Then DtpC14Feh.Value = CDate(ww14.C14Feh)
        Me.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shows the pending message and clears it; the label turns maroon only for an error with text.
    ''' </summary>
    Private Sub MostrarError()
        LblMsg.Text = TxtError
        TxtError = ""
        LblMsg.BackColor = LblTit.BackColor
        If HayError And LblMsg.Text.Length > 0 Then LblMsg.BackColor = Color.Maroon
    End Sub

    ''' <summary>
    ''' Type, date and concept are checked in that order, and the first failure stops the rest. The
    ''' message is always shown, so a good pass clears any old one.
    ''' </summary>
    Private Sub ValidaTodo()
        HayError = False
        If Not HayError Then ValidaTip()
        If Not HayError Then ValidaFecha()
        If Not HayError Then ValidaConcepto()
        MostrarError()
    End Sub

    ''' <summary>
    ''' The typed text goes to the type validator, which fills the name. On success the voucher
    ''' takes C08Tip from the validator, not the raw text.
    ''' </summary>
    Private Sub ValidaTip()
        Dim wTip As Object = TxtC14Tip.Text
        Dim wNom As Object = ""
        SaguComun.ConDTMem.wCon08a.ValidarTipCpb(wTip, wNom)
        If SaguComun.ConDTMem.wCon08a.HayError Then
            HayError = True
            TxtError = SaguComun.ConDTMem.wCon08a.TxtError
            TxtC14Tip.Focus()
            Exit Sub
        End If
        LblC08Nom.Text = CStr(wNom).Trim
        ww14.C14Tip = SaguComun.ConDTMem.wCon08a.C08Tip
        ww14.C08Nom = LblC08Nom.Text
    End Sub

    ''' <summary>
    ''' The date gives the year and period. A period already closed (before the company's current
    ''' one) is refused.
    ''' </summary>
    Private Sub ValidaFecha()
        ' The date is sent in yyyy-MM-dd form, the format the voucher stores.
        Dim wFeh As String = Format(DtpC14Feh.Value, "yyyy-MM-dd")
        SaguComun.ConDTMem.wCon02e.Dame_EyP_deFecha(wFeh, w14Ejr, w14Pdo)
        If SaguComun.ConDTMem.wCon02e.HayError Then
            HayError = True
            TxtError = SaguComun.ConDTMem.wCon02e.TxtError
            DtpC14Feh.Focus()
            Exit Sub
        End If
        ' Year and period are compared as one number, year * 100 + period: 2023-12 gives 202312,
        ' which is below 2024-01 (202401) and is refused; the current period and later ones pass.
        If w14Ejr * 100 + w14Pdo < SaguComun.ConDTMem.wCon01c.C01Ejr * 100 + SaguComun.ConDTMem.wCon01c.C01Pdo Then
            HayError = True
            TxtError = "El Periodo " & w14Ejr & "-" & w14Pdo & " ya esta CERRADO"
            DtpC14Feh.Focus()
            Exit Sub
        End If
        ' The voucher is changed only after both checks pass.
        ww14.C14Feh = wFeh
        ww14.C14Ejr = w14Ejr
        ww14.C14Pdo = w14Pdo
        LblEyP.Text = w14Ejr & " - " & w14Pdo
    End Sub

    ''' <summary>
    ''' The concept text goes through LargoDeNom and is then required to be non-empty.
    ''' </summary>
    Private Sub ValidaConcepto()
        Dim wNom As String = TxtC07Nom.Text
        SaguComun.ConDTMem.wCon07c.LargoDeNom(wNom)
        If wNom.Length < 1 Then
            HayError = True
            TxtError = "Coloque el CONCEPTO del Comprobante"
            TxtC07Nom.Focus()
            Exit Sub
        End If
        ' A changed text gets its concept code again when the voucher is saved.
        If wNom <> ww14.C07Nom.Trim Then ww14.C14Cod = 0
        ww14.C07Nom = wNom
    End Sub

    ''' <summary>
    ''' The picker returns Nothing when cancelled. The chosen type is only shown here; it is checked
    ''' and stored by ValidaTip when lines are requested.
    ''' </summary>
    Private Sub BtnTip_Click(sender As Object, e As EventArgs) Handles BtnTip.Click
        Dim wFrm As New CH0806a
        wFrm.ConCh0806a()
        If wFrm.RetornoCh0806a Is Nothing Then Exit Sub
        TxtC14Tip.Text = wFrm.RetornoCh0806a.C08TIP
        LblC08Nom.Text = wFrm.RetornoCh0806a.C08NOM
    End Sub

    ''' <summary>
    ''' The lines can be opened only when the header is valid. The header form stays hidden while
    ''' Ch1401b runs modally, and closes afterwards so control returns to Ch1401, which reloads.
    ''' </summary>
    Private Sub BtnLineas_Click(sender As Object, e As EventArgs) Handles BtnLineas.Click
        ValidaTodo()
        If HayError Then Exit Sub
        Me.Visible = False
        Dim wFrm As New Ch1401b
        wFrm.ConCh1401b(ww14)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Digits and Backspace only in the type box.
    ''' </summary>
    Private Sub TxtNumero_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles TxtC14Tip.KeyPress
        Dim ch As Char = e.KeyChar
        e.Handled = Not ((ch >= "0"c AndAlso ch <= "9"c) Or ch = ChrW(Keys.Back))
    End Sub

    ''' <summary>
    ''' Closes without further checks; values already accepted by a validation remain in the shared
    ''' voucher object.
    ''' </summary>
    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
