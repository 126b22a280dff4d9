' Prints an order document to a printer or an on-screen viewer. Prin_In4505p1 stores the order in
' a field, loads the customer record by the order's customer code, then builds the report, so the
' customer lookup must run before ImprimirReporte reads ww01a. The report header is filled from
' both records. The order's detail table is bound as the report's data.
Imports Printing = System.Drawing.Printing

''' <summary>
''' Clase para imprimir Factura Abreviada / Orden de Despacho
''' </summary>
Public Class ClIn4505p1
    ''' <summary>
    ''' Customer record read by BuscarCliente; it stays Nothing until Prin_In4505p1 has run.
    ''' </summary>
    Private ww01a As clClt01 = Nothing
    Private ww45a As ClInv45a = Nothing
    ''' <summary>
    ''' Imprime Factura Fiscal Abreviada / Orden de Despacho
    ''' </summary>
    ''' <param name="pww45a">Instancia con los datos a imprimir</param>
    Public Sub Prin_In4505p1(ByRef pww45a As ClInv45a)

        ww45a = pww45a
        'Buscar el Cliente
        BuscarCliente()
        'Imprimir
        ImprimirReporte()

    End Sub

    ''' <summary>
    ''' Buscar los Datos del Cliente
    ''' </summary>
    Private Sub BuscarCliente()
        ww01a = New clClt01
        ' The order's customer code becomes the key that LeeReg uses to fill the rest of the
        ' customer fields.
        ww01a.C01Cod = ww45a.I45aClt
        ww01a.LeeReg()

    End Sub

    ''' <summary>
    ''' Imprime El Reporte
    ''' </summary>
    Private Sub ImprimirReporte()
        Dim DtsFac As New DS_Inv45b
        Dim Lin As CrystalDecisions.CrystalReports.Engine.TextObject
        Dim OpcImp As New HsUtil.OpcionesImpresion

        ' Cancelling disposes the dialog and returns before the report object exists, so nothing
        ' is printed and the Finally block is never reached.
        If OpcImp.ShowDialog = Windows.Forms.DialogResult.Cancel Then
            OpcImp.Dispose()
            Exit Sub
        End If
        Dim CrpTInf As New In4505p1
        Try
            'Asigna los datos del encabezado
            Lin = CrpTInf.Section2.ReportObjects("I45aFeh")
            ' Expects a date string in yyyy-mm-dd form. Characters 8-9 give the day, 4-7 give
            ' "-mm-" and 0-3 give the year, so the header reads dd-mm-yyyy. A string shorter than
            ' 10 characters throws ArgumentOutOfRangeException.
            Lin.Text = "Fecha:  " & ww45a.I45aFeh.Substring(8, 2) & ww45a.I45aFeh.Substring(4, 4) & ww45a.I45aFeh.Substring(0, 4)

            Lin = CrpTInf.Section2.ReportObjects("I45aIde")
            Lin.Text = "Orden Nro.: " & ww45a.I45aIde.ToString

            Lin = CrpTInf.Section2.ReportObjects("I02Nam1")
            Lin.Text = "Agencia: " & ww45a.I02Nam1.Trim

            Lin = CrpTInf.Section2.ReportObjects("C01Nam")
            Lin.Text = "Señores: " & ww01a.C01Nam.Trim()

            Lin = CrpTInf.Section2.ReportObjects("C01Cod")
            Lin.Text = "Codigo: " & ww01a.C01Cod

            Lin = CrpTInf.Section2.ReportObjects("C01Rif")
            Lin.Text = "RIF: " & ww01a.C01Rif.Trim


            Lin = CrpTInf.Section2.ReportObjects("C01Dir")
            Lin.Text = ww01a.C01Di1.Trim & " " & ww01a.C01Di2.Trim

            Lin = CrpTInf.Section2.ReportObjects("I45aOdc")
            ' A tab separates the attention line from the purchase order number on the same text
            ' object.
            Lin.Text = "Atencion Sr(a): " & ww01a.C01Nam.Trim & vbTab + "Orden De Compra: " & ww45a.I45aOdc.Trim

            Lin = CrpTInf.Section2.ReportObjects("C01Tlf")
            Lin.Text = "Tlf: " & ww01a.C01Tlf.Trim

            'Aqui Seteo la Fuente de Datos
            Dim MyTable As DataTable
            MyTable = DtsFac.Tables(0).Clone
            ' The report is bound to a DataTable.Copy of the order's detail table, so its rows are
            ' separate from the caller's table.
            MyTable = ww45a.ww45b.Dt45b.Copy
            CrpTInf.SetDataSource(MyTable)

            'Imprimir el Reporte
            If OpcImp.OpcionesImpresion.PorImpresora Then
                CrpTInf.PrintOptions.PrinterName = OpcImp.OpcionesImpresion.PrinterSetting.PrinterName
                ' Prints one copy, uncollated; start and end pages of 0 ask for the whole report.
                CrpTInf.PrintToPrinter(1, False, 0, 0)
            Else
                Dim f As New HsUtil.ImpresionPantalla
                f.CRViewer.ReportSource = CrpTInf
                f.ShowDialog()
                f.Dispose()
                f = Nothing
            End If
        Catch ex As Exception
            Throw ex
        Finally
            ' Runs on both print paths and on error, releasing the options dialog and the report.
            OpcImp.Dispose()
            CrpTInf.Dispose()
        End Try

    End Sub

End Class
