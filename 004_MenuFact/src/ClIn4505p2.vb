' Prints a second layout of an order document. Arma_Doc runs first and resolves agency names from
' the shared in-memory data. It writes those names back into the caller's order object and
' prepares header strings in fields. The method then asks for print options and fills the header.
' It binds the order's detail table directly and prints or previews.
Imports Printing = System.Drawing.Printing

Public Class ClIn4505p2
    Private ww45a As ClInv45a = Nothing

    ''' <summary>
    ''' Header strings start as a single space, so a text object that is never assigned prints
    ''' blank. StrAg3 keeps this value when there is no alternate agency.
    ''' </summary>
    Dim StrDoc As String = " "
    Dim StrAge As String = " "
    Dim StrClt As String = " "
    Dim StrAut As String = " "
    Dim StrEmi As String = " "
    Dim StrAg3 As String = " "
    Dim wDate As Date

    Public Sub Prin_In4505p2(ByRef pww45a As ClInv45a)

        ww45a = pww45a

        'Arma los datos para el encabezado
        Arma_Doc()

        Dim Lin As CrystalDecisions.CrystalReports.Engine.TextObject
        Dim OpcImp As New HsUtil.OpcionesImpresion
        If OpcImp.ShowDialog = Windows.Forms.DialogResult.Cancel Then
            OpcImp.Dispose()
            Exit Sub
        End If

        Dim CrpTFact As New In4505p2
        Try
            'Asigna los datos del encabezado
            Lin = CrpTFact.Section2.ReportObjects("pCiaNam")
            ' The company name comes from the shared in-memory data, not from the order.
            Lin.Text = LanmedexFact.FacDTMem.ww01a.I01Nom.Trim

            Lin = CrpTFact.Section2.ReportObjects("pAgeNam")
            Lin.Text = "Agencia: " & ww45a.I45aAg1.ToString & "-" & ww45a.I02Nam1.Trim
            Lin = CrpTFact.Section2.ReportObjects("pTrnNam")
            Lin.Text = "Concepto: " & ww45a.I05Nom.Trim
            Lin = CrpTFact.Section2.ReportObjects("pAge2")
            Lin.Text = StrAg3
            Lin = CrpTFact.Section2.ReportObjects("pDoc")
            Lin.Text = StrDoc
            Lin = CrpTFact.Section2.ReportObjects("pAut")
            Lin.Text = StrAut
            Lin = CrpTFact.Section2.ReportObjects("pFeh")
            Lin.Text = StrEmi
            Lin = CrpTFact.Section2.ReportObjects("pClt")
            Lin.Text = StrClt

            Lin = CrpTFact.Section2.ReportObjects("pOperador")
            Lin.Text = "Operador: " & ww45a.I45aCla.Trim

            ' Binds the order's own detail table rather than a copy.
            CrpTFact.SetDataSource(ww45a.ww45b.Dt45b)

            'Imprimir el Reporte
            If OpcImp.OpcionesImpresion.PorImpresora Then
                CrpTFact.PrintOptions.PrinterName = OpcImp.OpcionesImpresion.PrinterSetting.PrinterName
                CrpTFact.PrintToPrinter(1, False, 0, 0)
            Else
                Dim f As New HsUtil.ImpresionPantalla
                f.CRViewer.ReportSource = CrpTFact
                f.ShowDialog()
                f.Dispose()
                f = Nothing
            End If
        Catch ex As Exception
            Throw ex
        Finally
            OpcImp.Dispose()
            CrpTFact.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Arma los datos del Documento
    ''' </summary>
    Private Sub Arma_Doc()
        'Arma los datos 
        ww45a.I02Nam1 = LanmedexFact.FacDTMem.ww02a.UbicarNombreAge(ww45a.I45aCia, ww45a.I45aAg1)
        ' Reset so an alternate agency name left from earlier use does not remain on the order.
        ww45a.I02Nam2 = " "
        ' Only a positive alternate agency code adds the line. For example, code 3 gives
        ' "Age.Alt.: 3-" followed by that agency's name.
        If ww45a.I45aAg2 > 0 Then
            StrAg3 = "Age.Alt.: " & ww45a.I45aAg2
            ww45a.I02Nam2 = LanmedexFact.FacDTMem.ww02a.UbicarNombreAge(ww45a.I45aCia, ww45a.I45aAg2)
            StrAg3 &= "-" + ww45a.I02Nam2
        End If
        'Arma Numeros Doc / Cliente
        StrDoc = ww45a.I45aIde.ToString
        StrAut = ww45a.I45aOdc.Trim
        ' CDate parses with the current culture and throws InvalidCastException for text it cannot
        ' read as a date.
        wDate = CDate(ww45a.I45aFeh)
        ' The month prints as the culture's abbreviated name between a two-digit day and a
        ' four-digit year.
        StrEmi = String.Format("{0:dd-MMM-yyyy}", wDate)
        ' The customer name is taken from the order itself; no customer lookup is made.
        StrClt = ww45a.I45aClt & "-" & ww45a.C01Nam.Trim

    End Sub

End Class
