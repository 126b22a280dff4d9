' Builds and prints a quotation from a header object (ww47a) and its line table (ww48a.Dt48).
' FactIn4721b keeps both objects in fields, then runs OrdenarDatos to renumber the lines and
' recompute totals, BuscarCliente to load the customer, and ImprimirCotizacion to fill the report.
' ImprimirCotizacion reads ww01a and the recomputed totals, so it needs the first two steps to
' have run first. The Print button reuses this same state, so it only works after FactIn4721b has
' been called.
Imports CrystalDecisions.CrystalReports.Engine
Imports HsUtil

Public Class IN4721b
    Dim ww01a As clClt01 = Nothing
    Dim ww47a As clInv47 = Nothing
    Dim ww48a As clInv48 = Nothing
    ''' <summary>
    ''' The single VAT percentage shared by every line, or 0 when lines differ or there are none; it
    ''' decides whether the IVA label is filled.
    ''' </summary>
    Dim IvaRat As Decimal = 0

    Dim I47SubB As Decimal = 0
    Dim I47SubD As Decimal = 0

    Public Function FactIn4721b(ByRef pww47a As clInv47, ByRef pww48a As clInv48) As String
        Me.Text = "Operador: " & SaguFact.SegSagu.Wp03a.P03aNombre.Trim & ", Nivel:" & SaguFact.SegSagu.Wp03a.P03aNIV


        ww47a = pww47a
        ww48a = pww48a

        ww47a.I47SubB = ww47a.I47SubD
        ww47a.I47Imv = ww47a.I47ImvD
        ww47a.I47Net = ww47a.I47SubB + ww47a.I47Imv

        ' The order matters because printing reads the recomputed totals and the customer record
        ' set by the first two calls.
        OrdenarDatos()
        BuscarCliente()
        ImprimirCotizacion()
        ' Returns "OK" even when the user cancels the print options dialog.
        Return "OK"
    End Function

    Private Sub OrdenarDatos()
        ww47a.I47Bru = 0
        ww47a.I47Dc1 = 0
        ww47a.I47Dc2 = 0
        ww47a.I47SubB = 0
        ww47a.I47Imv = 0
        ww47a.I47Net = 0

        IvaRat = 0

        ' Line numbers are one-based, so the first row gets I48INP = 1.
        For I As Integer = 0 To ww48a.Dt48.Rows.Count - 1
            ww48a.Dt48.Rows(I)!I48INP = I + 1
            ww47a.I47Bru += ww48a.Dt48.Rows(I)!I48BRU
            ww47a.I47Dc1 += ww48a.Dt48.Rows(I)!I48Dct
            ww47a.I47SubB += ww48a.Dt48.Rows(I)!I48sub
            ww47a.I47Imv += ww48a.Dt48.Rows(I)!I48Imv

            ' For line rates 16, 16 and 8, IvaRat becomes 16, stays 16, and then drops to 0 for
            ' good.
            If I = 0 Then
                IvaRat = ww48a.Dt48.Rows(I)!I48IMVp
            Else
                If IvaRat <> ww48a.Dt48.Rows(I)!I48IMVp Then IvaRat = 0
            End If
        Next

        ' Marks the renumbered rows as unchanged, so the new numbers are not pending edits.
        ww48a.Dt48.AcceptChanges()

        ' Subtotal is gross plus both discounts. For example, Bru 1000, Dc1 -100 and Dc2 0 give
        ' SubB 900, and with Imv 144 the net is 1044. This replaces the SubB summed from I48sub in
        ' the loop.
        ww47a.I47SubB = ww47a.I47Bru + ww47a.I47Dc1 + ww47a.I47Dc2
        ww47a.I47Net = ww47a.I47SubB + ww47a.I47Imv
    End Sub

    ''' <summary>
    ''' Loads the customer by code. Only when the record exists and ww35 exists for the same
    ''' customer are the name, address, phone and RIF replaced with ww35's values. The RIF is built
    ''' from three parts joined by hyphens.
    ''' </summary>
    Private Sub BuscarCliente()
        ww01a = New clClt01
        ww01a.C01Cod = ww47a.I47Clt
        ww01a.LeeReg()

        ' Any early return keeps whatever LeeReg loaded into ww01a.
        If ww01a.Existe = False Then Return
        If ww47a.ww35 Is Nothing Then Return
        If ww47a.ww35.Existe = False Then Return
        If ww47a.I47Clt <> ww47a.ww35.I35Clt Then Return

        ww01a.C01Nam = ww47a.ww35.I35Nam.Trim
        ww01a.C01Dcm = ww47a.ww35.I35Dcm.Trim
        ww01a.C01Di1 = ww47a.ww35.I35Di1.Trim
        ww01a.C01Di2 = ww47a.ww35.I35Di2.Trim
        ww01a.C01Tlf = ww47a.ww35.I35Tlf.Trim
        ww01a.C01Rif = ww47a.ww35.I35Rf1.Trim & "-" &
            ww47a.ww35.I35Rf2.ToString & "-" & ww47a.ww35.I35Rf3.ToString
    End Sub

    ''' <summary>
    ''' Reprints from the current state, which shows the options dialog again.
    ''' </summary>
    Private Sub BtnPrint_Click(sender As Object, e As EventArgs) Handles BtnPrint.Click
        ImprimirCotizacion()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

    Private Sub ImprimirCotizacion()
        Dim ds As New dsDataCotizacion
        Dim txt As TextObject
        Dim Opciones As New OpcionesImpresion

        ' Cancelling disposes the dialog and returns before any report object is created.
        If Opciones.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
            Opciones.Dispose()
            Return
        End If

        Dim DT47 As DataTable = ds.Tables("INV47HED")
        Dim DT48 As DataTable = ds.Tables("INV48MOV")
        Me.Cursor = Cursors.WaitCursor

        Dim Informe As New In4721a

        Try

            txt = CType(Informe.Section2.ReportObjects.Item("TipoMoneda"), TextObject)
            txt.Text = "MONEDA: " & ww47a.MnyTxt

            txt = CType(Informe.Section2.ReportObjects.Item("I47Emi"), TextObject)
            ' Reorders a date string of at least ten characters. For YYYY-MM-DD, the parts DD,
            ' -MM- and YYYY give DD-MM-YYYY.
            txt.Text = ww47a.I47Emi.Substring(8, 2) & ww47a.I47Emi.Substring(4, 4) & ww47a.I47Emi.Substring(0, 4)

            txt = CType(Informe.Section2.ReportObjects.Item("I47Doc"), TextObject)
            txt.Text = ww47a.I47Doc.ToString

            txt = CType(Informe.Section2.ReportObjects.Item("I02Nam"), TextObject)
            txt.Text = "Agencia: " & ww47a.I02Nam.Trim

            txt = CType(Informe.Section2.ReportObjects.Item("C01Nam"), TextObject)
            txt.Text = "Señores: " & ww01a.C01Nam.Trim

            txt = CType(Informe.Section2.ReportObjects.Item("C01Rif"), TextObject)
            txt.Text = "RIF: " & ww01a.C01Rif.Trim

            txt = CType(Informe.Section2.ReportObjects.Item("C01Dir"), TextObject)
            txt.Text = ww01a.C01Di1.Trim & " " & ww01a.C01Di2.Trim

            txt = CType(Informe.Section2.ReportObjects.Item("I47Cltn"), TextObject)
            txt.Text = "Atencion Sr(a): " & ww47a.I47CltN.Trim & vbTab & "Orden De Compra: "

            txt = CType(Informe.Section2.ReportObjects.Item("C01Tlf"), TextObject)
            txt.Text = "Tlf: " & ww01a.C01Tlf.Trim

            txt = CType(Informe.Section4.ReportObjects.Item("I47Bru"), TextObject)
            ' The field named I47Bru shows the subtotal, not the gross amount.
            txt.Text = Format(ww47a.I47SubB, "##,##0.00")

            If IvaRat <> 0 Then
                txt = CType(Informe.Section4.ReportObjects.Item("TextIVA"), TextObject)
                txt.Text = "I.V.A. : " & Format(IvaRat, "##,##0.00") & " %"
            End If

            txt = CType(Informe.Section4.ReportObjects.Item("I47IVA"), TextObject)
            txt.Text = Format(ww47a.I47Imv, "##,##0.00")

            txt = CType(Informe.Section4.ReportObjects.Item("TotalNeto"), TextObject)
            txt.Text = "Total NETO " & ww47a.MnyTxt.Trim & ":"

            txt = CType(Informe.Section4.ReportObjects.Item("I47Net"), TextObject)
            txt.Text = Format(ww47a.I47Net, "##,##0.00")

            txt = CType(Informe.Section4.ReportObjects.Item("FormaPago"), TextObject)
            ' Payment codes 6 and above print as credit, and lower codes print as cash.
            If ww47a.I47Pag >= 6 Then
                txt.Text = "Forma de Pago: CREDITO"
            Else
                txt.Text = "Forma de Pago: CONTADO"
            End If

            txt = CType(Informe.Section2.ReportObjects.Item("I47Vcm"), TextObject)
            txt.Text = "Vale hasta el dia: " & ww47a.I47Vcm.Substring(8, 2) & ww47a.I47Vcm.Substring(4, 4) & ww47a.I47Vcm.Substring(0, 4) & "  06:00 PM" &
                       vbTab & vbTab & "Dias de Entrega: "
            ' Zero or negative delivery days print as INMEDIATO.
            If ww47a.I47Ent > 0 Then
                txt.Text &= ww47a.I47Ent.ToString
            Else
                txt.Text &= "INMEDIATO"
            End If

            txt = CType(Informe.Section2.ReportObjects.Item("I47Tx1"), TextObject)
            txt.Text = ww47a.I47Tx1.Trim

            txt = CType(Informe.Section2.ReportObjects.Item("I47Tx2"), TextObject)
            txt.Text = ww47a.I47Tx2.Trim

            txt = CType(Informe.Section2.ReportObjects.Item("Vendedor"), TextObject)
            txt.Text = "Vendedor: " & ww47a.V01Nom.Trim

            For I As Integer = 0 To ww48a.Dt48.Rows.Count - 1
                DT48.ImportRow(ww48a.Dt48.Rows(I))
                DT48(I)!I48DOC = ww47a.I47Doc
            Next
            DT48.AcceptChanges()

            Informe.SetDataSource(ds)
            Me.Cursor = Cursors.Arrow

            ' Either prints one copy directly on the chosen printer or shows a modal preview.
            If Opciones.OpcionesImpresion.PorImpresora Then
                Informe.PrintOptions.PrinterName = Opciones.OpcionesImpresion.PrinterSetting.PrinterName
                Informe.PrintToPrinter(1, False, 0, 0)
            Else
                Dim Vista As New ImpresionPantalla
                Vista.CRViewer.ReportSource = Informe
                Vista.ShowDialog()
                Vista.Dispose()
                Vista = Nothing
            End If

        Catch ex As Exception
            Throw ex
        Finally
            ' Runs on every exit from the Try, so the dialog and report are disposed and the
            ' cursor is reset even when an exception is rethrown.
            Opciones.Dispose()
            Informe.Dispose()
            Me.Cursor = Cursors.Arrow
        End Try
    End Sub
End Class
