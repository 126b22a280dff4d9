''' <summary>
''' Lets the operator pick a bank and account for bank reconciliation, then hands the selected
''' clCon31 record to Ch3203a. ContCh3203 either forwards a single-row record directly or opens this
''' form modally; BtnSeguir then runs ValidaTodo, which fills and checks the shared ww31, and calls
''' LlamarExcel only when HayError stays False. The validators communicate through the HayError and
''' TxtError fields.
''' </summary>
Public Class Ch3203
    Private RetornoCh3106a As RetornoCh3106a = Nothing
    Private ww31 As clCon31 = Nothing
    Private PrgTitulo = ": Conciliacion Bancaria"

    Dim StrTabla As String
    Dim StrCampos As String
    Dim StrFiltro As String
    Dim StrOrden As String
    Dim TxtError As String
    Dim HayError As Boolean

    ''' <summary>
    ''' Always returns "Ok". When pw31 is Nothing, no form is shown. With exactly one row in Dt31,
    ''' the dialog is skipped and the record goes straight to Ch3203a.
    ''' </summary>
    Public Function ContCh3203(ByRef pw31 As clCon31) As String
        Me.Text = Me.Name & ", Operador: " & SaguComun.SegSagu.Wp03a.P03aNombre & ", Nivel: " & SaguComun.SegSagu.Wp03a.P03aNIV
        PrgTitulo = Me.Name & PrgTitulo
        TxtCia.Text = SaguComun.ConDTMem.wCon01c.C01Cia & "-" & SaguComun.ConDTMem.wCon01c.C01Nom

        If pw31 IsNot Nothing Then
            ww31 = pw31
            If ww31.Dt31.Rows.Count = 1 Then
                LlamarExcel()
                Me.Close()
            Else
                TxtC31Bco.Text = ""
                TxtC31Cta.Text = ""
                Me.ShowDialog()
            End If
        End If

        Return "Ok"
    End Function
    ''' <summary>
    ''' ValBanco must run before ValCuenta, because it creates the ww31 that ValCuenta fills and
    ''' reads.
    ''' </summary>
    Private Sub ValidaTodo()
        HayError = False
        TxtError = ""
        If HayError = False Then ValBanco()
        If HayError = False Then ValCuenta()
        If HayError = True Then MostrarError()

    End Sub
    Private Sub ValBanco()
        ' Replaces any record passed to ContCh3203, so each validation starts from a fresh object
        ' for the current company.
        ww31 = New clCon31
        ww31.C31Cia = SaguComun.ConDTMem.wCon01c.C01Cia
        ' An empty box opens the picker and still flags an error without a message, so the
        ' operator has to press Seguir again with the filled values.
        If TxtC31Bco.Text = "" Then
            Muestra31()
            HayError = True
        Else
            Dim wNum As Integer
            ' Text that does not parse becomes 0 and is reported the same way as a zero entry.
            If Not Integer.TryParse(TxtC31Bco.Text, wNum) Then wNum = 0
            ww31.C31Bco = wNum
            If ww31.C31Bco = 0 Then
                TxtError = "Debe Colocar Banco y Cuenta"
                HayError = True
            End If
        End If
    End Sub
    Private Sub ValCuenta()
        If TxtC31Cta.Text = "" Then
            Muestra31()
            HayError = True
        Else
            Dim wNum As Integer
            If Not Integer.TryParse(TxtC31Cta.Text, wNum) Then wNum = 0
            ww31.C31Cta = wNum
            If ww31.C31Cta = 0 Then
                TxtError = "Debe Colocar Banco y Cuenta"
                HayError = True
            Else
                ' LeeReg looks up company, bank and account. Existe is only checked once both
                ' numbers are non-zero.
                ww31.LeeReg()
                Me.Cursor = Cursors.Default
                If ww31.Existe = False Then
                    TxtError = "No Pude Ubicar la Cuenta Seleccionada. Intentelo de nuevo"
                    HayError = True
                End If
            End If
        End If
    End Sub
    Private Sub MostrarError()
        If TxtError.Length > 0 Then
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
            TxtError = ""
        End If
    End Sub
    Private Sub Muestra31()
        Me.Cursor = Cursors.WaitCursor
        Using WfrmLista As New Ch3106a
            WfrmLista.ContCh3106a()
            Me.Cursor = Cursors.Default
            ' If the list returns nothing, both boxes stay as they were.
            If WfrmLista.RetornoCh3106a Is Nothing Then Exit Sub
            TxtC31Bco.Text = WfrmLista.RetornoCh3106a.C31Bco
            TxtC31Cta.Text = WfrmLista.RetornoCh3106a.C31Cta
        End Using
    End Sub

    Private Sub LlamarExcel()
        Dim WfrmExcel As New Ch3203a
        WfrmExcel.ContCh3203a(ww31)
    End Sub

    Private Sub ValNumeros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtC31Cta.KeyPress, TxtC31Bco.KeyPress
        Dim strCar As Char = e.KeyChar
        ' Only digits and backspace reach the boxes; every other key is discarded.
        If (strCar >= "0"c AndAlso strCar <= "9"c) Or strCar = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub BtnSeguir_Click(sender As Object, e As EventArgs) Handles BtnSeguir.Click
        ValidaTodo()
        If HayError = False Then
            Me.Visible = False
            LlamarExcel()
            Me.Close()
        End If
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

End Class
