''' <summary>
''' Holds the form-level state shared by the methods below: ww16 is the voucher header passed in,
''' ww17 holds its lines in Dt17, and HayError/TxtError carry the result of the last validation step
''' to MostrarError.
''' </summary>
Public Class Ch1601a
    Dim ww05c As New clCon05c
    Dim ww16 As New clCon16
    ''' <summary>
    ''' Replaced by a fresh instance in Ubicar_Con17, so this initial object is only used until the
    ''' form is opened.
    ''' </summary>
    Dim ww17 As New clCon17(Nothing)
    ''' <summary>
    ''' Last order number handed out, kept in steps of 3; ValidaOrden advances it when a line is
    ''' saved without an order.
    ''' </summary>
    Dim NroOrden As Integer = 0
    Dim wCanR As Integer
    Dim wDebe As Decimal
    Dim wHaber As Decimal
    ''' <summary>
    ''' Debit minus credit from the last ArmarTotales call; BtnSalir reads it to decide whether the
    ''' voucher is balanced.
    ''' </summary>
    Dim wDife As Decimal
    Dim PrgTitulo As String
    Dim TxtError As String
    Dim HayError As Boolean
    Dim FechaProc As Date
    Dim Respuesta As MsgBoxResult
    ''' <summary>
    ''' Entry point: loads the lines of the given voucher, shows totals and seeds the order counter
    ''' before showing the form modally, so the call returns only after the form closes.
    ''' </summary>
    Public Sub ConCh1601a(ByVal pww16 As clCon16)
        PrgTitulo = Me.Name & ": Comprobantes Contables"
        Me.Text = Me.Name & ",  Operador: " & SaguComun.SegSagu.Wp03a.P03aNombre.Trim & ", Nivel: " & SaguComun.SegSagu.Wp03a.P03aNIV
        ww16 = pww16
        Ubicar_Con17(ww16.C16IdeCpb)
        ArmarTotales()
        NroOrden = ww17.Dt17.Rows.Count
        ' Seeds the counter at three times the line count, e.g. 4 existing lines give 12, so the
        ' next blank order becomes 15.
        If NroOrden > 0 Then NroOrden = NroOrden * 3
        ' Selecting the first item fires ComboDoH_SelectedIndexChanged, which fills TxtC17DoH from
        ' that item's first letter.
        ComboDoH.SelectedIndex = 0
        DateC17FehR.Value = SaguComun.ConDTMem.wCon00a.C00Hoy
        Me.ShowDialog()
    End Sub
    ''' <summary>
    ''' Runs the checks in a fixed order and stops at the first failure, leaving that one message
    ''' for MostrarError. ValidaRef reads the account located by ValidaCta, so ValidaCta must run
    ''' first.
    ''' </summary>
    Private Sub ValidaTodo()
        Me.Cursor = Cursors.WaitCursor
        HayError = False
        If Not HayError Then ValidaCta()
        If Not HayError Then ValidaMonto()
        If Not HayError Then ValidaMemo()
        If Not HayError Then ValidaRef()
        If Not HayError Then ValidaOrden()
        MostrarError()
        Me.Cursor = Cursors.Default
        Me.Refresh()
    End Sub
    Private Sub Ubicar_Con17(ByVal pIdeCpb As Integer)
        ww17 = New clCon17(Nothing)
        ww17.C17IdeCpb = pIdeCpb
        ww17.LeeReg()
    End Sub
    Private Sub MostrarError()
        TxtMsg.Text = TxtError
        ' Maroon marks an error; Lavender marks success with an empty message, since TxtError is
        ' cleared after each display.
        If HayError Then TxtMsg.BackColor = Color.Maroon Else TxtMsg.BackColor = Color.Lavender
        TxtError = ""
    End Sub
    ''' <summary>
    ''' Looks the typed account up in the shared in-memory account list, loading that list on first
    ''' use, and copies the account's codes into ww17. The auxiliary and cost-center fields start
    ''' hidden and are shown only when the account requires them.
    ''' </summary>
    Private Sub ValidaCta()
        If SaguComun.ConDTMem.wCon03a Is Nothing Then SaguComun.ConDTMem.CargarCon03()
        LblCtaNam.Text = ""
        LblAuxNam.Text = ""
        LblCdCNam.Text = ""
        TxtC17Aux.Visible = False
        TxtC17Nv1.Visible = False
        TxtC17Nv2.Visible = False
        TxtC17Nv3.Visible = False
        TxtC17Nv4.Visible = False
        Me.Refresh()
        ' Fewer than three characters is rejected before any lookup is tried.
        If TxtC17CtaL.Text.Length < 3 Then
            TxtError = "Debe escribir la Cuenta o dar Doble Click para consultar"
            HayError = True
        Else
            SaguComun.ConDTMem.wCon03a.Ubicar_Cta_Lineal(TxtC17CtaL.Text, "M")
            If Not SaguComun.ConDTMem.wCon03a.Existe Then
                TxtError = SaguComun.ConDTMem.wCon03a.TxtError
                HayError = True
            Else
                TxtC17CtaL.Text = SaguComun.ConDTMem.wCon03a.C03CtaL
                LblCtaNam.Text = SaguComun.ConDTMem.wCon03a.C03Nom
                ww17.C17CtaL = SaguComun.ConDTMem.wCon03a.C03CtaL
                ww17.C17CtaE = SaguComun.ConDTMem.wCon03a.C03CtaE
                ww17.C17Ct1 = SaguComun.ConDTMem.wCon03a.C03Ct1
                ww17.C17Ct2 = SaguComun.ConDTMem.wCon03a.C03Ct2
                ww17.C17Ct3 = SaguComun.ConDTMem.wCon03a.C03Ct3
                ww17.C17Ct4 = SaguComun.ConDTMem.wCon03a.C03Ct4
                ww17.C17Ct5 = SaguComun.ConDTMem.wCon03a.C03Ct5
                ww17.C17Ct6 = SaguComun.ConDTMem.wCon03a.C03Ct6
                ww17.C17Ct7 = SaguComun.ConDTMem.wCon03a.C03Ct7
                ww17.C17Ide = SaguComun.ConDTMem.wCon03a.C03Aux
                ' Auxiliary and cost-center levels are reset here; ValidaAux and ValidaCdC fill
                ' them again from the text boxes when the account requires them.
                ww17.C17Aux = 0
                ww17.C17CdC = SaguComun.ConDTMem.wCon03a.C03Cdc
                ww17.C17Nv1 = 0
                ww17.C17Nv2 = 0
                ww17.C17Nv3 = 0
                ww17.C17Nv4 = 0
                If Not HayError Then
                    ' A C03Aux of 0 means the account needs no auxiliary; any other value is kept
                    ' in C17Ide and is used with the typed code in ValidaAux.
                    If SaguComun.ConDTMem.wCon03a.C03Aux = 0 Then
                        TxtC17Ide.Text = ""
                        TxtC17Aux.Text = ""
                    Else
                        TxtC17Ide.Text = SaguComun.ConDTMem.wCon03a.C03Aux
                        TxtC17Aux.Visible = True
                        TxtC17Aux.Focus()
                        ValidaAux()
                    End If
                End If
                If Not HayError Then
                    ' The trimmed value is written back into the shared account object, so a code
                    ' made only of blanks counts as no cost center.
                    SaguComun.ConDTMem.wCon03a.C03Cdc = SaguComun.ConDTMem.wCon03a.C03Cdc.Trim
                    If SaguComun.ConDTMem.wCon03a.C03Cdc = "" Then
                        TxtC17CdC.Text = ""
                        TxtC17Nv1.Text = ""
                        TxtC17Nv2.Text = ""
                        TxtC17Nv3.Text = ""
                        TxtC17Nv4.Text = ""
                    Else
                        TxtC17CdC.Text = SaguComun.ConDTMem.wCon03a.C03Cdc
                        TxtC17Nv1.Visible = True
                        TxtC17Nv2.Visible = True
                        TxtC17Nv3.Visible = True
                        TxtC17Nv4.Visible = True
                        TxtC17Nv1.Focus()
                        ValidaCdC()
                    End If
                End If
            End If
        End If
        If Not HayError Then TxtC17Mon.Focus()
        Me.Refresh()
    End Sub
    Private Sub ValidaAux()
        LblAuxNam.Text = ""
        ww17.C17Aux = 0
        ' The text is converted implicitly to the numeric field; blank text leaves the value 0,
        ' which is reported as missing.
        If TxtC17Aux.Text.Length > 0 Then ww17.C17Aux = TxtC17Aux.Text
        If ww17.C17Aux = 0 Then
            TxtC17Aux.Text = ""
            TxtError = "Debe colocar el Codigo del Auxiliar exigido por la Cuenta"
            HayError = True
        Else
            If SaguComun.ConDTMem.wCon06i Is Nothing Then SaguComun.ConDTMem.CargarCon06i()
            ' The auxiliary is found by the pair of the account's auxiliary type (C17Ide) and the
            ' typed code.
            SaguComun.ConDTMem.wCon06i.Ubicar_En_Dt(ww17.C17Ide, ww17.C17Aux)
            If Not SaguComun.ConDTMem.wCon06i.Existe Then
                TxtError = "No existe un Auxiliar con el Codigo: " & TxtC17Aux.Text
                HayError = True
                TxtC17Aux.Focus()
            Else
                LblAuxNam.Text = SaguComun.ConDTMem.wCon06i.C06Nom
            End If
        End If
    End Sub
    Private Sub ValidaCdC()
        ' Blank level boxes count as 0. Only level 1 is required; levels 2 to 4 may stay 0.
        If TxtC17Nv1.Text = "" Then ww17.C17Nv1 = 0 Else ww17.C17Nv1 = CInt(TxtC17Nv1.Text)
        If TxtC17Nv2.Text = "" Then ww17.C17Nv2 = 0 Else ww17.C17Nv2 = CInt(TxtC17Nv2.Text)
        If TxtC17Nv3.Text = "" Then ww17.C17Nv3 = 0 Else ww17.C17Nv3 = CInt(TxtC17Nv3.Text)
        If TxtC17Nv4.Text = "" Then ww17.C17Nv4 = 0 Else ww17.C17Nv4 = CInt(TxtC17Nv4.Text)
        If ww17.C17Nv1 = 0 Then
            TxtC17Nv1.Text = ""
            TxtError = "Debe colocar el Centro de Costo exigido por la Cuenta"
            HayError = True
        Else
            ' Shown while the lookup runs; MostrarError overwrites it with the result when
            ' validation ends.
            TxtMsg.Text = "Armando en Memoria la lista de Centros de Costo"
            ww05c = New clCon05c
            ww05c.C05Cia = ww16.C16Cia
            ww05c.C05CdC = ww17.C17CdC
            ww05c.C05Nv1 = ww17.C17Nv1
            ww05c.C05Nv2 = ww17.C17Nv2
            ww05c.C05Nv3 = ww17.C17Nv3
            ww05c.C05Nv4 = ww17.C17Nv4
            ' The lookup uses the voucher's company from ww16 together with the account's
            ' cost-center code and the four levels. It returns the message text and sets its own
            ' HayError flag, which is copied into this form's flag.
            TxtError = ww05c.UbicaCdCInDt()
            If ww05c.HayError Then
                HayError = True
            Else
                LblCdCNam.Text = ww05c.C05Nom
            End If
        End If
    End Sub
    Private Sub ValidaMonto()
        If TxtC17Mon.Text = "" Then
            TxtError = "Debe colocar el Monto"
            HayError = True
        Else
            ww17.C17Mon = CDec(TxtC17Mon.Text)
            ' Any nonzero amount passes, negative values included; the side is chosen separately
            ' with ComboDoH.
            If ww17.C17Mon = 0 Then
                TxtC17Mon.Text = ""
                TxtError = "El Monto no puede ser CERO"
                HayError = True
            Else
                ' The box is rewritten with two decimals and group separators, e.g. 1500 is shown
                ' as 1,500.00.
                TxtC17Mon.Text = Format(ww17.C17Mon, "N2")
                ComboDoH.Focus()
            End If
        End If
    End Sub
    Private Sub ValidaMemo()
        ' The concept is trimmed and upper-cased before it is stored.
        TxtC17Cpt.Text = TxtC17Cpt.Text.Trim.ToUpper
        If TxtC17Cpt.Text.Length < 1 Then
            TxtError = "Debe Colocar el Concepto o Memo del Comprobante"
            HayError = True
            TxtC17Cpt.Focus()
        Else
            ww17.C17Cpt = TxtC17Cpt.Text
        End If
    End Sub
    Private Sub ValidaRef()
        ' A blank reference becomes 0, which is allowed unless the account's C03Doc flag is "S".
        If TxtC17Ref.Text = "" Then TxtC17Ref.Text = "0"
        ww17.C17Ref = CInt(TxtC17Ref.Text)
        FechaProc = DateC17FehR.Value.Date
        ' The date is kept as yyyy-MM-dd text.
        ww17.C17FehR = String.Format("{0:yyyy-MM-dd}", FechaProc)
        If SaguComun.ConDTMem.wCon03a.C03Doc = "S" Then
            If ww17.C17Ref = 0 Then
                TxtError = "Debe colocar el Numero de Referencia exigido por la Cuenta"
                HayError = True
                TxtC17Ref.Focus()
            End If
        End If
    End Sub
    Private Sub ValidaOrden()
        If TxtC17Orden.Text = "" Then TxtC17Orden.Text = "0"
        ww17.C17Orden = CInt(TxtC17Orden.Text)
        ' An order of 0 takes the next multiple of 3 from NroOrden, e.g. 12 becomes 15. A typed
        ' order is kept as is and does not move the counter.
        If ww17.C17Orden = 0 Then
            NroOrden = NroOrden + 3
            ww17.C17Orden = NroOrden
        End If
    End Sub
    Private Sub ModificarAlDt()
        ' TxtC17DoH holds "D" or the other side's first letter, as set by ComboDoH.
        ww17.C17DoH = TxtC17DoH.Text
        ww17.C17MonD = 0
        ww17.C17FehR = DateC17FehR.Value.ToString("yyyy-MM-dd")
        ' The line changed in Dt17 is the one chosen by C17IdeMov, which a grid double-click sets.
        ' The totals are rebuilt right after so the grid and BtnSalir see current values.
        ww17.ModificarRegistroAlDt()
        ArmarTotales()
    End Sub
    ''' <summary>
    ''' Sums the amounts in Dt17 by side. Rows whose C17DOH is "D" count as debit and every other
    ''' value as credit. E.g. D 100 and H 40 give a difference of 60, which is shown; when the
    ''' difference is 0, the Dif. box is left empty.
    ''' </summary>
    Private Sub ArmarTotales()
        wCanR = 0
        wDebe = 0
        wHaber = 0
        wDife = 0
        If ww17.Dt17 Is Nothing Then
        Else
            wCanR = ww17.Dt17.Rows.Count
            For Each w17 In ww17.Dt17.Rows
                If w17("C17DOH") = "D" Then
                    wDebe = wDebe + w17("C17MON")
                Else
                    wHaber = wHaber + w17("C17MON")
                End If
            Next
        End If
        wDife = wDebe - wHaber
        TxtCanR.Text = "Asientos: " & wCanR
        TxtDebe.Text = "Db.: " & Format(wDebe, "N2")
        TxtHaber.Text = "Cr.: " & Format(wHaber, "N2")
        TxtDifer.Text = ""
        If wDife <> 0 Then TxtDifer.Text = "Dif.: " & Format(wDife, "N2")
        DGCon17.AutoGenerateColumns = False
        DGCon17.DataSource = ww17.Dt17
    End Sub
    ''' <summary>
    ''' Clears only the text fields; the debit/credit choice, the date and the current C17IdeMov
    ''' stay as they were.
    ''' </summary>
    Private Sub LimpiaForma()
        TxtC17CtaL.Text = ""
        LblCtaNam.Text = ""
        TxtC17Ide.Text = ""
        TxtC17Aux.Text = ""
        LblAuxNam.Text = ""
        TxtC17CdC.Text = ""
        TxtC17Nv1.Text = ""
        TxtC17Nv2.Text = ""
        TxtC17Nv3.Text = ""
        TxtC17Nv4.Text = ""
        LblCdCNam.Text = ""
        TxtC17Mon.Text = ""
        TxtC17Cpt.Text = ""
        TxtC17Ref.Text = ""
        TxtC17Orden.Text = ""
        TxtC17CtaL.Focus()
    End Sub
    Private Sub GrabaCpb()
        Me.Cursor = Cursors.WaitCursor
        ' The header amount takes the debit total only, which equals the credit total whenever the
        ' voucher is balanced.
        ww16.C16Mon = wDebe
        ww16.C16Can = wCanR
        ww16.Modificar()
        ' The voucher's lines are written again as the grid holds them.
        ww17.C17IdeCpb = ww16.C16IdeCpb
        ww17.C17IdeMov = 0
        ww17.EliminaReg()
        ww17.GrabarFromDt17()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Loads the selected line into the fields and re-runs validation to refill the names and the
    ''' ww17 values.
    ''' </summary>
    Private Sub DGCon17_DoubleClick(sender As Object, e As EventArgs) Handles DGCon17.DoubleClick
        If DGCon17.RowCount > 0 Then
            If Not DGCon17.CurrentRow.Index < 0 Then
                LimpiaForma()
                ww17.C17IdeMov = DGCon17.CurrentRow.Cells("C17IdeMov").Value
                TxtC17CtaL.Text = DGCon17.CurrentRow.Cells("C17CtaL").Value
                TxtC17Ide.Text = DGCon17.CurrentRow.Cells("C17Ide").Value
                TxtC17Aux.Text = DGCon17.CurrentRow.Cells("C17Aux").Value
                TxtC17CdC.Text = DGCon17.CurrentRow.Cells("C17Cdc").Value
                TxtC17Nv1.Text = DGCon17.CurrentRow.Cells("C17Nv1").Value
                TxtC17Nv2.Text = DGCon17.CurrentRow.Cells("C17Nv2").Value
                TxtC17Nv3.Text = DGCon17.CurrentRow.Cells("C17Nv3").Value
                TxtC17Nv4.Text = DGCon17.CurrentRow.Cells("C17Nv4").Value
                TxtC17Mon.Text = DGCon17.CurrentRow.Cells("C17Mon").Value
                TxtC17DoH.Text = DGCon17.CurrentRow.Cells("C17DoH").Value
                If TxtC17DoH.Text = "D" Then
                    ComboDoH.SelectedIndex = 0
                Else
                    ComboDoH.SelectedIndex = 1
                End If
                ' The concept is read from the grid's C07NOM column.
                TxtC17Cpt.Text = DGCon17.CurrentRow.Cells("C07NOM").Value
                TxtC17Ref.Text = DGCon17.CurrentRow.Cells("C17Ref").Value
                FechaProc = DGCon17.CurrentRow.Cells("C17FEHR").Value
                DateC17FehR.Value = FechaProc
                TxtC17Orden.Text = DGCon17.CurrentRow.Cells("C17ORDEN").Value
            End If
        End If
        ' Runs even when the grid is empty, so the messages then reflect blank fields.
        ValidaTodo()
    End Sub

    Private Sub BtnGrabar_Click(sender As Object, e As EventArgs) Handles BtnGrabar.Click
        ValidaTodo()
        ' The line is written to Dt17 and the fields cleared only when every check passed;
        ' otherwise the entered values stay for correction.
        If Not HayError Then
            ModificarAlDt()
            LimpiaForma()
        End If
    End Sub

    Private Sub BtnEliminar_Click(sender As Object, e As EventArgs) Handles BtnEliminar.Click
        If DGCon17.RowCount > 0 Then
            If Not DGCon17.CurrentRow.Index < 0 Then
                ' The table row is taken from the grid row's bound item, so it is the selected
                ' entry whatever order the grid shows.
                Dim wR17 As DataRow = CType(DGCon17.CurrentRow.DataBoundItem, DataRowView).Row
                wR17.Delete()
                ' AcceptChanges removes the deleted row from Dt17 at once. The stored lines change
                ' only when GrabaCpb rewrites them from Dt17 on exit.
                ww17.Dt17.AcceptChanges()
                ArmarTotales()
                LimpiaForma()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Saves and closes according to the state of the voucher. An empty voucher with a positive id
    ''' is reset and saved. A balanced one is saved with status 0. An unbalanced one asks the user:
    ''' Yes keeps the form open, and No saves it with status 4.
    ''' </summary>
    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        HayError = False
        ' DialogResult is set to None so the form does not close by itself; only Me.Close at the
        ' end closes it.
        Me.DialogResult = Windows.Forms.DialogResult.None
        If ww17.Dt17.Rows.Count = 0 Then
            'Se eliminaron todos los asientos => resetear el Comprobante
            If ww16.C16IdeCpb > 0 Then
                ww16.C16St1 = 0
                GrabaCpb()
            End If
        Else
            If wDife = 0 Then
                ww16.C16St1 = 0
                GrabaCpb()
            Else
                TxtError = "El Comprobante esta Descuadrado." & vbCrLf _
                & "Quiere continuar grabando hasta dejarlo bien ?"
                Respuesta = MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Information)
                If Respuesta = MsgBoxResult.Yes Then
                    ' Setting HayError here only blocks the Me.Close below, so editing can go on.
                    HayError = True
                Else
                    ww16.C16St1 = 4
                    GrabaCpb()
                End If
            End If

        End If
        If Not HayError Then Me.Close()
    End Sub

    Private Sub ComboDoH_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboDoH.SelectedIndexChanged
        ' Only the first character of the chosen item is kept, e.g. "D" for the first item,
        ' matching the test in the grid double-click.
        TxtC17DoH.Text = ComboDoH.SelectedItem.substring(0, 1)
    End Sub

    ''' <summary>
    ''' Opens the account lookup form with the typed text; when it returns Nothing, the field and
    ''' the name stay unchanged.
    ''' </summary>
    Private Sub TxtC17CtaL_DoubleClick(sender As Object, e As EventArgs) Handles TxtC17CtaL.DoubleClick
        Dim Ch0306 As New Ch0306a
        Ch0306.ConCH0306a(TxtC17CtaL.Text, "M", Nothing)
        If Ch0306.RetornoCh0306a Is Nothing Then
        Else
            TxtC17CtaL.Text = Ch0306.RetornoCh0306a.C03CtaL
            LblCtaNam.Text = Ch0306.RetornoCh0306a.C03Nom
        End If
    End Sub
End Class
