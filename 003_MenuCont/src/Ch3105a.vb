''' <summary>
''' Shows a bank-reconciliation account's data in text boxes, in a modal form opened through
''' ContCh3105a. The caller passes a clCon31 object, which the function keeps in a field and
''' positions. The text boxes are filled only when that object reports it exists, and then
''' ShowDialog blocks. The detail button hides this form while Ch3206a works with the same object.
''' The exit button closes the dialog, so control returns to ContCh3105a.
''' </summary>
Public Class Ch3105a
    '----------------------------------------------------------------
    '-- Descripción: Conciliacion Bancaria, Datos de la Cuenta
    '----------------------------------------------------------------
    Dim ww31 As New clCon31
    '---------------------------------------
    '-- Muestra los Datos de la Cuenta
    '---------------------------------------
    Public Function ContCh3105a(ByRef pww31 As clCon31) As String
        ' The title shows the form name plus the signed-in operator's name and level, taken from
        ' shared SaguComun state.
        Me.Text = Me.Name + ", Operador: " + SaguComun.SegSagu.Wp03a.P03aNombre + ", Nivel: " + CStr(SaguComun.SegSagu.Wp03a.P03aNiv)
        '------------------------
        ww31 = pww31
        ' UbicarEnDt runs before Existe is tested. When Existe is false, every box keeps its
        ' designer text and the dialog still opens.
        ww31.UbicarEnDt()
        If ww31.Existe Then
            TxtE31Cia.Text = CStr(ww31.C31Cia)
            ' The company name comes from shared in-memory data, not from ww31.
            Txtw31Cia.Text = SaguComun.ConDTMem.wCon01c.C01Nom
            TxtE31Bco.Text = CStr(ww31.C31Bco)
            TxtU61Nam.Text = ww31.U61Nam
            TxtE31Cta.Text = CStr(ww31.C31Cta)
            TxtU62Nam.Text = ww31.U62Nam + " - " + ww31.U62Ctb
            TxtE31Aux.Text = ww31.C31AuxL
            Txtw31Mon.Text = ww31.C31Mon.ToString("N2")
            TxtE31EyP.Text = ww31.C31EyP
            Txtw31EyP.Text = "Desde: " + ww31.C02FehD + " Hasta: " + ww31.C02FehH
            TxtE31Fg1.Text = CStr(ww31.C31Fg1)
            Txtw31Fg1.Text = " "
            ' Any C31Fg1 value other than 1 or 2 leaves the description as a single space.
            If ww31.C31Fg1 = 1 Then Txtw31Fg1.Text = "Concilia por: MONTO Y REFERENCIA"
            If ww31.C31Fg1 = 2 Then Txtw31Fg1.Text = "Concilia por: REFERENCIA (Suma Monto de los registros)"
            TxtE31Fg2.Text = CStr(ww31.C31Fg2)
            Txtw31Fg2.Text = "NO esta en Proceso de Conciliacion"
            If ww31.C31Fg2 = 1 Then Txtw31Fg2.Text = "Esta MARCADA en Proceso de Conciliacion"
            TxtC31BcoCanT.Text = CStr(ww31.C31BcoCanT)
            ' When the total bank-statement count is zero, the current-month and earlier-month
            ' counts are not shown.
            If ww31.C31BcoCanT = 0 Then
                TxtC31BcoCan.Text = "No hay Registros de Estado de Cuenta de Banco"
            Else
                TxtC31BcoCan.Text = "Registros del Mes en Proceso: " + ww31.C31BcoCan0.ToString + ", Registros de Meses Anteriores: " + ww31.C31BcoCan1.ToString
            End If
        End If
        '------------------------------------
        ShowDialog()
        ' Always returns "Ok" once the dialog has closed.
        Return "Ok"
    End Function
    '---------------------------------------------
    '-- Ver. Edo. de Cta. de Conciliación Bancaria
    '---------------------------------------------
    Private Sub BtnDetalle_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnDetalle.Click
        ' The form is hidden rather than closed, so ShowDialog in ContCh3105a keeps waiting while
        ' Ch3206a receives the same ww31 object.
        Visible = False
        Dim wf As MenuCont.Ch3206a = New MenuCont.Ch3206a
        wf.ContCh3206a(ww31)
        Visible = True
    End Sub
    '-- Salir
    Private Sub BtnSalir_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
