' Shows a modal preview of a local RDLC report for one clInv45h record, headed as a dispatch
' guide. Imprimir is the entry point: it loads the destination agency and the origin agency name,
' binds the record's Dt45i table as data set DS_Inv45i, creates or reuses the ReportViewer, fills
' six report parameters and opens the form. The Load handler then sets how the viewer is
' displayed. The buttons print through the viewer's dialog, export to PDF or Excel, or close the
' form.
Imports System.IO
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms

Public Class RptIn4601e

    ''' <summary>
    ''' This is the record being printed; Imprimir sets it, and Ubicar_Agencia reads it, so it must
    ''' be assigned first.
    ''' </summary>
    Dim ww45h As clInv45h = Nothing
    Dim Ruta_Base As String = AppDomain.CurrentDomain.BaseDirectory
    Dim Ruta_Repo As String = "Fac_Reportes\RptIn4601e.rdlc"
    Dim Str_DataSet As String = "DS_Inv45i"
    Dim reportDataSource As ReportDataSource
    ''' <summary>
    ''' The viewer is created on the first Imprimir call and then kept, so later calls reuse the
    ''' same viewer and the same form control.
    ''' </summary>
    Dim reportViewer1 As ReportViewer
    ''' <summary>
    ''' Holds the origin agency name that Ubicar_Agencia fills; it is embedded in the AgeSal report
    ''' parameter.
    ''' </summary>
    Dim AgeSal As String = ""


    Public Sub New(datos As Object, nombreDataSet As String, rutaReporte As String)


        ' Llama a InitializeComponent()
        InitializeComponent()

    End Sub
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The record is passed ByRef and is modified: I45TxtB is written back trimmed, and ww02a may
    ''' be created or reloaded.
    ''' </summary>
    Public Sub Imprimir(ByRef pww45h As clInv45h)
        ww45h = pww45h
        Ubicar_Agencia()


        ' Agregar los parámetros al reporte
        Dim Fehx As Date = ww45h.I45FehS
        ' For an I45FehS value laid out as yyyy-MM-dd, Substring(8,2) gives the day,
        ' Substring(4,4) gives "-MM-" and Substring(0,4) gives the year, producing dd-MM-yyyy; the
        ' value needs at least 10 characters.
        Dim AgeSal2 As String = "GUIA DE DESPACHO: " & ww45h.I45DocS.ToString() & ",   De Fecha: " & ww45h.I45FehS.Substring(8, 2) & ww45h.I45FehS.Substring(4, 4) & ww45h.I45FehS.Substring(0, 4) & ", Origen Agencia: " & AgeSal

        Dim Notas As String = ww45h.I45TxtA.Trim
        ww45h.I45TxtB = ww45h.I45TxtB.Trim
        ' For example, TxtA "X" with TxtB "Y" gives ",   Nota: X, Y", while an empty TxtA with
        ' TxtB "Y" gives just ", Y".
        If Notas.Length > 0 Then Notas = ",   Nota: " & ww45h.I45TxtA.Trim
        If ww45h.I45TxtB.Length > 0 Then Notas = Notas & ", " & ww45h.I45TxtB.Trim

        ' Crear el reporte
        reportDataSource = New ReportDataSource(Str_DataSet, ww45h.ww45i.Dt45i)

        ' Inicializar y configurar el ReportViewer
        If reportViewer1 Is Nothing Then reportViewer1 = New ReportViewer()

        reportViewer1.Dock = DockStyle.Fill
        reportViewer1.LocalReport.ReportPath = Ruta_Base & Ruta_Repo
        ' Clearing first keeps repeated Imprimir calls from stacking one data source on top of
        ' another.
        reportViewer1.LocalReport.DataSources.Clear()
        reportViewer1.LocalReport.DataSources.Add(reportDataSource)

        ' Refrescar y mostrar el reporte
        reportViewer1.RefreshReport()
        ' The viewer is added only once, because the same instance survives across calls.
        If Me.Controls.Contains(reportViewer1) = False Then Me.Controls.Add(reportViewer1)

        Dim reportParams As New List(Of ReportParameter)
        reportParams.Add(New ReportParameter("AgeNam", "Destino: " & ww45h.ww02a.I02Nam))
        reportParams.Add(New ReportParameter("AgeDir1", ww45h.ww02a.I02Di1.Trim() & " " & ww45h.ww02a.I02Di2.Trim()))
        reportParams.Add(New ReportParameter("AgeDir2", ww45h.ww02a.U54Nam.Trim() & ", " & ww45h.ww02a.U53Nam.Trim()))
        reportParams.Add(New ReportParameter("AgeDir3", "Telefono: " & ww45h.ww02a.I02Tlf.Trim()))

        reportParams.Add(New ReportParameter("AgeSal", AgeSal2))
        reportParams.Add(New ReportParameter("Memo1", "Transportista: " & ww45h.I45Via.Trim() & Notas))

        ' Each parameter name must be declared in the .rdlc file.
        reportViewer1.LocalReport.SetParameters(reportParams)
        ' This call blocks until the form closes, and the form's Load event fires here.
        Me.ShowDialog()

    End Sub

    ''' <summary>
    ''' This handler depends on Imprimir having created reportViewer1 before ShowDialog raises Load.
    ''' </summary>
    Private Sub FormReporte_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        reportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
        reportViewer1.ZoomMode = ZoomMode.FullPage
        reportViewer1.ZoomPercent = 100
        ' Parameters are supplied in code, so the prompt panel is hidden.
        reportViewer1.ShowParameterPrompts = False ' Ocultar petición de parámetros
        reportViewer1.ShowToolBar = True ' Mostrar barra de herramientas
        reportViewer1.ShowDocumentMapButton = False ' Ocultar mapa de documentos
    End Sub

    ''' <summary>
    ''' Fills ww45h.ww02a with the destination agency (I45AgeD) and AgeSal with the origin agency
    ''' name (I45AgeS).
    ''' </summary>
    Private Sub Ubicar_Agencia()
        If ww45h.ww02a Is Nothing Then ww45h.ww02a = New clInv02(Nothing)
        ' The agency is reread when it does not exist, has no table, or belongs to a different
        ' agency than the destination, so a cached ww02a is reused only when it already matches.
        If ww45h.ww02a.Existe = False Or ww45h.ww02a.Dt02 Is Nothing Or ww45h.ww02a.I02Age <> ww45h.I45AgeD Then
            ww45h.ww02a.I02Cia = ww45h.I45Cia
            ww45h.ww02a.I02Age = ww45h.I45AgeD
            ww45h.ww02a.Lee_Una_Age()
        End If
        ' The origin name comes from the ww02a held in FacDTMem, looked up by company and origin
        ' agency, not from the record's own ww02a.
        AgeSal = LanmedexFact.FacDTMem.ww02a.UbicarNombreAge(ww45h.I45Cia, ww45h.I45AgeS)
    End Sub
    ''' <summary>
    ''' Errors from the print dialog are shown to the user instead of being propagated.
    ''' </summary>
    Private Sub btnImprimir_Click(sender As Object, e As EventArgs) Handles btnImprimir.Click
        Try
            ' Configurar opciones adicionales si es necesario
            reportViewer1.PrintDialog()
        Catch ex As Exception
            MessageBox.Show($"Error al imprimir: {ex.Message}",
                       "Error",
                       MessageBoxButtons.OK,
                       MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Builds printer and page settings (one copy, portrait, 50-unit margins, which is half an inch
    ''' in the hundredths used by Margins) and a PrintDocument carrying them, then shows a message;
    ''' any error is rethrown with a prefixed message.
    ''' </summary>
    Private Sub ImprimirDirecto()
        Try
            ' Obtener configuración de página
            Dim pageSettings As New PageSettings()
            Dim printerSettings As New PrinterSettings()

            ' Configurar para imprimir sin mostrar diálogos
            printerSettings.PrinterName = printerSettings.PrinterName ' Opcional: forzar impresora
            printerSettings.Copies = 1
            pageSettings.Margins = New Margins(50, 50, 50, 50)
            pageSettings.Landscape = False

            ' Configurar parámetros del reporte (si es necesario)
            Dim reportParams As New List(Of Microsoft.Reporting.WinForms.ReportParameter)()
            reportViewer1.LocalReport.SetParameters(reportParams)

            ' Simular impresión directa (sin PrintDialog)
            Dim printDoc As New PrintDocument()
            printDoc.PrinterSettings = printerSettings
            printDoc.DefaultPageSettings = pageSettings

            MessageBox.Show("Reporte enviado a la impresora",
                           "Información",
                           MessageBoxButtons.OK,
                           MessageBoxIcon.Information)
        Catch ex As Exception
            Throw New Exception($"Error en impresión directa: {ex.Message}")
        End Try
    End Sub
    Private Sub btnExportarPDF_Click(sender As Object, e As EventArgs) Handles btnExportarPDF.Click
        Try
            Dim saveDialog As New SaveFileDialog()
            saveDialog.Filter = "Archivos PDF|*.pdf"
            saveDialog.Title = "Guardar Reporte como PDF"
            ' The default name looks like Reporte_ followed by 8 date digits, an underscore and 6
            ' time digits, so exports made in different seconds don't collide.
            saveDialog.FileName = "Reporte_" & DateTime.Now.ToString("yyyyMMdd_HHmmss") & ".pdf"

            If saveDialog.ShowDialog() = DialogResult.OK Then
                ' Variables para parámetros adicionales
                Dim warnings As Warning() = Nothing
                Dim streamids As String() = Nothing
                Dim mimeType As String = Nothing
                Dim encoding As String = Nothing
                Dim extension As String = Nothing

                ' Exportar a PDF
                Dim bytes As Byte() = reportViewer1.LocalReport.Render(
                    "PDF", Nothing, mimeType, encoding,
                    extension, streamids, warnings)

                ' Guardar el archivo
                Using stream As New FileStream(saveDialog.FileName, FileMode.Create)
                    stream.Write(bytes, 0, bytes.Length)
                End Using

                MessageBox.Show("Reporte exportado exitosamente a PDF",
                               "Éxito",
                               MessageBoxButtons.OK,
                               MessageBoxIcon.Information)

                ' Abrir el PDF automáticamente
                Process.Start(saveDialog.FileName)
            End If
        Catch ex As Exception
            MessageBox.Show($"Error al exportar a PDF: {ex.Message}",
                       "Error",
                       MessageBoxButtons.OK,
                       MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Works the same way as the PDF export, but uses the "Excel" renderer and the .xls extension.
    ''' </summary>
    Private Sub btnExportarExcel_Click(sender As Object, e As EventArgs) Handles btnExportarExcel.Click
        Try
            Dim saveDialog As New SaveFileDialog()
            saveDialog.Filter = "Archivos Excel|*.xls"
            saveDialog.Title = "Guardar Reporte como Excel"
            saveDialog.FileName = "Reporte_" & DateTime.Now.ToString("yyyyMMdd_HHmmss") & ".xls"

            If saveDialog.ShowDialog() = DialogResult.OK Then
                ' Variables para parámetros adicionales
                Dim warnings As Warning() = Nothing
                Dim streamids As String() = Nothing
                Dim mimeType As String = Nothing
                Dim encoding As String = Nothing
                Dim extension As String = Nothing

                ' Exportar a Excel
                Dim bytes As Byte() = reportViewer1.LocalReport.Render(
                "Excel", Nothing, mimeType, encoding,
                extension, streamids, warnings)

                ' Guardar el archivo
                Using stream As New FileStream(saveDialog.FileName, FileMode.Create)
                    stream.Write(bytes, 0, bytes.Length)
                End Using

                MessageBox.Show("Reporte exportado exitosamente a Excel",
                           "Éxito",
                           MessageBoxButtons.OK,
                           MessageBoxIcon.Information)

                ' Abrir el archivo automáticamente
                Process.Start(saveDialog.FileName)
            End If
        Catch ex As Exception
            MessageBox.Show($"Error al exportar a Excel: {ex.Message}",
                       "Error",
                       MessageBoxButtons.OK,
                       MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        ' Because the form was shown with ShowDialog, closing it returns control to Imprimir.
        Me.Close()
    End Sub

End Class
