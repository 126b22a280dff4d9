''' <summary>
''' Shows a quotation header and its detail lines in a modal dialog, in either local currency or
''' USD. FactIn4806a takes the header object, sets the currency flag and text, fills the header
''' labels, loads the detail rows and totals, and only then blocks on ShowDialog. Toggling CheckUs
''' or pressing Enter writes the currency choice back into the same header object and reloads the
''' rows. Print passes the shared header and the currently loaded detail object to
''' IN4721b.FactIn4721b and closes this form.
''' </summary>
Public Class IN4806a
    Dim ww47a As clInv47 = Nothing
    Dim ww48a As clInv48 = Nothing
    Dim Programa As String = "In4806a"
    Dim PrgTitulo As String = Programa & " - Detalle de la Cotizacion"
    Dim TxtError As String
    Dim wMny As String
    Dim w48Sub, w48Imv, w48Net As Decimal

    ''' <summary>
    ''' The header is shared with the caller, so currency changes made here stay on it afterwards.
    ''' Returns "OK" once the dialog closes, however it was closed.
    ''' </summary>
    Public Function FactIn4806a(ByRef pWW47a As clInv47) As String
        Me.Text = Me.Text & ", Operador: " & LanmedexFact.SegLanmedex.Wp03a.P03aNombre.Trim & ", Nivel: " & LanmedexFact.SegLanmedex.Wp03a.P03aNIV

        ww47a = pWW47a
        If ww47a.MnyUSD Then
            ' Setting Checked can raise CheckedChanged here, but ww48a is still Nothing, so that
            ' handler exits without loading rows.
            Me.CheckUs.Checked = True
            ww47a.MnyTxt = "USD "
        Else
            Me.CheckUs.Checked = False
            ww47a.MnyTxt = "Bs. "
        End If
        ArmarInv47()
        BuscarInv48()


        Me.ShowDialog()
        Return "OK"
    End Function

    Private Sub Cambio_Moneda()
        If Me.CheckUs.Checked Then
            ww47a.MnyUSD = True
            ww47a.MnyTxt = "USD "
        Else
            ww47a.MnyUSD = False
            ww47a.MnyTxt = "Bs. "
        End If
    End Sub

    Private Sub ArmarInv47()
        Buscar_Inv35()
        If ww47a.ww35.Existe Then
            ww47a.C01Nam = ww47a.ww35.I35Nam.Trim
        End If


        Dim wTipoVta As String = "(VENTA CONTADO)"
        Dim wEmi As String = ww47a.I47Emi
        Dim wVcm As String = ww47a.I47Vcm
        ' A payment code of 6 or more marks a credit sale: 6 gives credit, 5 gives cash.
        If ww47a.I47Pag >= 6 Then wTipoVta = "(VENTA CREDITO)"
        ' Only local copies are reformatted, so the header keeps its stored date text.
        FechaDMA(wEmi)
        FechaDMA(wVcm)
        Me.LblTit.Text &= vbCrLf & LanmedexFact.FacDTMem.ww01a.I01Nom.Trim
        Me.LblAge.Text = ww47a.I02Nam.Trim
        Me.LblDiv.Text = "Division: " & ww47a.I47Div
        Me.LblDoc.Text = ww47a.I47Doc
        Me.LblVta.Text = wTipoVta
        Me.LblFehEmi.Text = wEmi
        Me.LblFehVcm.Text = "Validez: " & wVcm

        Me.LblVen.Text = ww47a.V01Nom.Trim
        Me.LblClt.Text = ww47a.C01Nam.Trim
        Me.LblCtt.Text = ww47a.I47CltN.Trim
        Me.LblNota.Text = ww47a.I47Tx1.Trim & vbCrLf & ww47a.I47Tx2.Trim


    End Sub

    Private Sub BuscarInv48()
        ' A fresh object is read on every call, so switching back from USD restores the
        ' local-currency values that the swap below overwrote.
        ww48a = New clInv48
        ww48a.I48Cia = ww47a.I47Cia
        ww48a.I48Age = ww47a.I47Age
        ww48a.I48Doc = ww47a.I47Doc
        ww48a.LeeEsp1()
        'Si es venta en US$
        If Me.CheckUs.Checked Then
            ' In USD mode each local-currency field takes the value of its D-suffixed counterpart,
            ' header subtotal included.
            ww47a.I47SubB = ww47a.I47SubD
            For Each dRow As DataRow In ww48a.Dt48.Rows
                dRow("I48PVP") = dRow("I48PVU")
                dRow("I48BRU") = dRow("I48BRUD")
                dRow("I48DCT") = dRow("I48DCTD")
                dRow("I48SUB") = dRow("I48SUBD")
                dRow("I48IMV") = dRow("I48IMVD")
                dRow("I48NET") = dRow("I48NETD")
            Next
            ' Marks the swapped values as unchanged so the table does not report them as edits.
            ww48a.Dt48.AcceptChanges()
        End If
        Me.LblCanReg.Text = "Registros: " & ww48a.Dt48.Rows.Count
        Me.DGInv48.AutoGenerateColumns = False
        Me.DGInv48.DataSource = ww48a.Dt48

        If ww48a.Dt48.Rows.Count < 1 Then
        Else
            ' Compute on an empty table would return DBNull, which is why totals are summed only
            ' when rows exist.
            w48Sub = ww48a.Dt48.Compute("Sum(I48Sub)", "")
            w48Imv = ww48a.Dt48.Compute("Sum(I48Imv)", "")
            w48Net = ww48a.Dt48.Compute("Sum(I48Net)", "")
            ' Net is rebuilt as subtotal plus tax, replacing the summed net column.
            w48Net = w48Sub + w48Imv
            Me.LblTotBru.Text = ww47a.MnyTxt & Format(w48Sub, "N2")
            Me.LblTotIva.Text = ww47a.MnyTxt & Format(w48Imv, "###,###,##0.00")
            Me.LblTotNet.Text = ww47a.MnyTxt & Format(w48Net, "###,###,##0.00")
        End If
    End Sub

    Private Sub Buscar_Inv35()
        ' A cached record is reused only while its company, agency, document and client all match
        ' the header; otherwise it is looked up again.
        If ww47a.ww35 Is Nothing Then
            ww47a.Ubicar_Inv35()
        Else
            If Not ww47a.ww35.I35Cia = ww47a.I47Cia _
        Or Not ww47a.ww35.I35Age = ww47a.I47Age _
        Or Not ww47a.ww35.I35Doc = ww47a.I47Doc _
        Or Not ww47a.ww35.I35Clt = ww47a.I47Clt Then
                ww47a.Ubicar_Inv35()
            End If
        End If
    End Sub

    Private Sub FechaDMA(ByRef wFecha As String)
        ' Expects at least ten characters laid out as YYYY-MM-DD: characters 8–9, then 4–7, then
        ' 0–3, give DD-MM-YYYY.
        wFecha = wFecha.Substring(8, 2) & wFecha.Substring(4, 4) & wFecha.Substring(0, 4)
    End Sub

    Private Sub BtnPrint_Click(sender As Object, e As EventArgs) Handles BtnPrint.Click

        Dim ofrm As New IN4721b
        ofrm.FactIn4721b(ww47a, ww48a)
        Me.Close()
    End Sub

    Private Sub BtnEnter_Click(sender As Object, e As EventArgs) Handles BtnEnter.Click

        Cambio_Moneda()
        ' Rereads the rows so the grid and totals follow the current check state.
        BuscarInv48()
    End Sub

    Private Sub CheckUs_CheckedChanged(sender As Object, e As EventArgs) Handles CheckUs.CheckedChanged
        If ww48a Is Nothing Then Exit Sub
        Cambio_Moneda()
        BuscarInv48()

    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
