''' <summary>
''' Serves as a modal menu form for customer and receivables work. MenuBtnClientes sets the caption
''' and blocks in ShowDialog. While it waits, each button handler calls a private Menu routine. That
''' routine hides the form, creates a new module object, runs the module's entry method and then
''' calls MenuRegreso. MenuRegreso shows the form again, or closes it when the shared flag
''' SaguFact.Conex.HayErrorSalir is set. Closing the form is what lets MenuBtnClientes return.
''' </summary>
Public Class MBtnClientes

#Region " Declaraciones "
    Dim strTabla As String
    Dim strCampos As String
    Dim strFiltro As String
    Dim strOrden As String
    Dim strValores As String
    Dim wStr As String
    Dim PrgTitulo As String = Me.Name + ": Trabajar con CLIENTES "
    Dim TxtError As String = ""
    Dim HayError As Boolean
    Dim In49 As Boolean
    Dim FechaHoy As Date
    Dim SavClt As Integer = 0
    Dim SavRf1 As String = " "
    Dim SavRf2 As Integer = 0
    Dim SavRf3 As Integer = 0
#End Region

#Region " Menu Personalizado: Trabajar con CLIENTES y CXC "
    Public Function MenuBtnClientes() As String
        ' The caption has to be set before ShowDialog, because ShowDialog does not return until
        ' the form is closed. Both values appended to the caption come from the same shared
        ' P03aNIV field.
        Me.Text() = Me.Name + ", Operador: " & SaguFact.SegSagu.Wp03a.P03aNIV & ",  Nivel: " + SaguFact.SegSagu.Wp03a.P03aNIV.ToString
        Me.ShowDialog()
        ' The result is "Ok" however the form was closed, whether by the exit button or by the
        ' error flag.
        Return "Ok"
    End Function

    ''' <summary>
    ''' Shared return path for every menu routine, run as soon as the module's entry call returns.
    ''' When the connection error flag is set, Me.Close ends the ShowDialog call in MenuBtnClientes.
    ''' </summary>
    Private Sub MenuRegreso()
        Me.Visible = True
        If SaguFact.Conex.HayErrorSalir Then
            Me.Close()
            Exit Sub
        End If
    End Sub

#Region " 1). Carga de Data-Table "
    Private Sub MenuCC0102a()
        Dim MenuModulo As New CC0102a
        ' The menu is hidden before the module runs, so only the module's own window shows until
        ' MenuRegreso makes the menu visible again.
        Me.Visible = False
        MenuModulo.Prg_CC0102a()
        MenuRegreso()
    End Sub

    Private Sub MenuCC0106b()
        Dim MenuModulo As New CC0106b
        Me.Visible = False
        MenuModulo.FactCC0106b(" ")
        MenuRegreso()
    End Sub

    Private Sub MenuCC1106a()
        Dim MenuModulo As New CC1106a
        Me.Visible = False
        ' Company and agency are read from shared SaguFact.FacDTMem state at click time, not
        ' cached in this form.
        MenuModulo.PrgCC1106a(SaguFact.FacDTMem.ww01a.I01Cia, SaguFact.FacDTMem.ww02a.I02Age)
        MenuRegreso()
    End Sub

    Private Sub MenuCC1106c()
        ' CorrCnDb starts at 0 on every click and goes in as the third argument. Its value is not
        ' read here after the call.
        Dim CorrCnDb As Integer = 0
        Dim MenuModulo As New CC1106c
        Me.Visible = False
        MenuModulo.PrgCC1106c(SaguFact.FacDTMem.ww01a.I01Cia, SaguFact.FacDTMem.ww02a.I02Age, CorrCnDb)
        MenuRegreso()
    End Sub

    Private Sub MenuCC1119a()
        Dim MenuModulo As New CC1119a
        Me.Visible = False
        MenuModulo.PrgCc1119a()
        MenuRegreso()
    End Sub

    Private Sub MenuCC1201()
        Dim MenuModulo As New CC1201
        Me.Visible = False
        MenuModulo.PrgCc1201()
        MenuRegreso()
    End Sub

    Private Sub MenuCC1206a()
        Dim MenuModulo As New CC1206a
        Me.Visible = False
        MenuModulo.PrgCc1206a()
        MenuRegreso()
    End Sub

    Private Sub MenuCC1261a()
        Dim MenuModulo As New CC1261a
        Me.Visible = False
        MenuModulo.PrgCC1261a()
        MenuRegreso()
    End Sub

    Private Sub MenuCC1261b()
        Dim MenuModulo As New CC1261b
        Me.Visible = False
        MenuModulo.PrgCC1261b()
        MenuRegreso()
    End Sub

    Private Sub MenuCC1401()
        Dim MenuModulo As New CC1401
        Me.Visible = False
        MenuModulo.PrgCc1401()
        MenuRegreso()
    End Sub

    Private Sub MenuCC1406()
        Dim MenuModulo As New CC1406a
        Me.Visible = False
        MenuModulo.PrgCC1406a(SaguFact.FacDTMem.ww01a.I01Cia, SaguFact.FacDTMem.ww02a.I02Age)
        MenuRegreso()
    End Sub

    Private Sub MenuCC1506()
        Dim MenuModulo As New CC1506a
        Me.Visible = False
        ' Only the agency comes from shared state. The other arguments are fixed: 0, "", "", 0 and
        ' a single space.
        MenuModulo.PrgCc1506b(0, SaguFact.FacDTMem.ww02a.I02Age, "", "", 0, " ")
        MenuRegreso()
    End Sub

    Private Sub MenuIn4357()
        ' Both the invoice id and the customer are passed as 0.
        Dim IdFactCC As Integer = 0
        Dim Cliente As Integer = 0
        Dim stPrg As New IN4357
        Me.Visible = False
        stPrg.FactIn4357(IdFactCC, Cliente)
        MenuRegreso()
    End Sub
#End Region

#End Region

#Region " Procesar: Menú Personalizado: Trabajar con CLIENTES y CxC "
    Private Sub BtnP_CC0102a_Click(sender As Object, e As EventArgs) Handles BtnP_CC0102a.Click
        MenuCC0102a()
    End Sub

    Private Sub BtnP_CC0106_Click(sender As Object, e As EventArgs) Handles BtnP_CC0106.Click
        MenuCC0106b()
    End Sub

    Private Sub BtnP_CC1106a_Click(sender As Object, e As EventArgs) Handles BtnP_CC1106a.Click
        MenuCC1106a()
    End Sub

    Private Sub BtnP_CC1106c_Click(sender As Object, e As EventArgs) Handles BtnP_CC1106c.Click
        MenuCC1106c()
    End Sub

    Private Sub BtnP_CC1119a_Click(sender As Object, e As EventArgs) Handles BtnP_CC1119a.Click
        MenuCC1119a()
    End Sub

    Private Sub BtnP_CC1206_Click(sender As Object, e As EventArgs) Handles BtnP_CC1206.Click
        MenuCC1206a()
    End Sub

    Private Sub BtnP_CC1261a_Click(sender As Object, e As EventArgs) Handles BtnP_CC1261a.Click
        MenuCC1261a()
    End Sub

    Private Sub BtnP_CC1261b_Click(sender As Object, e As EventArgs) Handles BtnP_CC1261b.Click
        MenuCC1261b()
    End Sub

    Private Sub BtnP_CC1401_Click(sender As Object, e As EventArgs) Handles BtnP_CC1401.Click
        MenuCC1401()
    End Sub

    Private Sub BtnP_CC1406_Click(sender As Object, e As EventArgs) Handles BtnP_CC1406.Click
        MenuCC1406()
    End Sub

    ''' <summary>
    ''' This button runs the CC1201 module through MenuCC1201.
    ''' </summary>
    Private Sub BtnP_CC1501_Click(sender As Object, e As EventArgs) Handles BtnP_CC1501.Click
        MenuCC1201()
    End Sub

    Private Sub BtnP_CC1506_Click(sender As Object, e As EventArgs) Handles BtnP_CC1506.Click
        MenuCC1506()
    End Sub

    Private Sub BtnP_CC4357_Click(sender As Object, e As EventArgs) Handles BtnP_CC4357.Click
        MenuIn4357()
    End Sub


    ''' <summary>
    ''' Refresh reloads no data. It only checks the shared connection error flag again and closes
    ''' the menu if the flag is set.
    ''' </summary>
    Private Sub BtnRefresh_Click(sender As Object, e As EventArgs) Handles BtnRefresh.Click
        If SaguFact.Conex.HayErrorSalir Then
            Me.Close()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Closing the form ends ShowDialog, so MenuBtnClientes returns to its caller.
    ''' </summary>
    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
#End Region

End Class
