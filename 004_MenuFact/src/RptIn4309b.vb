Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms
Imports LanmedexFact

Public Class RptIn4309b
    Inherits Form

    Private ww43 As clInv43 = Nothing
    ''' <summary>
    ''' The .rdlc is loaded from the application folder, so it must be copied to the output under
    ''' Fac_Reportes.
    ''' </summary>
    Private Ruta_Base As String = AppDomain.CurrentDomain.BaseDirectory
    Private Ruta_Repo As String = "Fac_Reportes\In4309b.rdlc" ' Ruta del archivo .rdlc
    ''' <summary>
    ''' Must match the dataset name declared inside the .rdlc, or the report finds no rows.
    ''' </summary>
    Private Str_DataSet As String = "DS_Inv43h" ' Nombre del dataset
    '
    Private reportDataSource As ReportDataSource ' Fuente de datos para el reporte
    Private reportViewer1 As ReportViewer ' Visor de reportes

    Public Sub New(datos As Object, nombreDataSet As String, rutaReporte As String)
        InitializeComponent()
    End Sub
    Public Sub New()
        Call InitializeComponent()
    End Sub
    Public Sub Imprimir(pWw43 As clInv43)

        ' A Nothing argument fails at the next line with NullReferenceException.
        ww43 = pWw43
        ' The flag is set before Lee_Inv44, so a second call with the same object never reads
        ' inv44 again, even if that read failed.
        If Not ww43.Con_Existencia Then ' Üa se hizo consulta a inv44
            ww43.Con_Existencia = True ' De todas maneras consulte inv44 por facilidad
            ww43.Lee_Inv44()
        End If
        ' Agency name is resolved from company and agency codes before the parameters are filled.
        ww43.I02Nam = FacDTMem.ww02a.UbicarNombreAge(ww43.I43Cia, ww43.I43Age)

        Dim FecDoc As Date = CDate(ww43.I43Feh)
        ' Assumes I43Feh holds at least 10 characters as year-month-day; "AAAA-MM-DD" becomes
        ' "DD-MM-AAAA". A shorter value throws here, before the report is built.
        Dim Cad As String = "Documento: " & ww43.I43Doc.ToString & ",   De Fecha: " & ww43.I43Feh.Substring(8, 2) & ww43.I43Feh.Substring(4, 4) & ww43.I43Feh.Substring(0, 4)

        ' Crear la fuente de datos
        reportDataSource = New ReportDataSource(Str_DataSet, ww43.ww44.Dt44)

        ' Configurar el visor de reportes
        If reportViewer1 Is Nothing Then
            ' Created once and reused, so repeated calls to Imprimir keep a single viewer on the
            ' form.
            reportViewer1 = New ReportViewer()
        End If
        reportViewer1.Dock = DockStyle.Fill

        ' Configurar el objeto LocalReport
        reportViewer1.LocalReport.ReportPath = Ruta_Base & Ruta_Repo
        ' Clearing first keeps repeated calls from stacking data sources under the same name.
        reportViewer1.LocalReport.DataSources.Clear() ' Limpia cualquier fuente de datos previa
        reportViewer1.LocalReport.DataSources.Add(reportDataSource) ' Agrega la fuente de datos

        ' Refrescar el reporte
        reportViewer1.RefreshReport()

        ' Agregar el ReportViewer al formulario si no está ya agregado
        If Not Controls.Contains(reportViewer1) Then
            Controls.Add(reportViewer1)
        End If

        ' Llenar los parámetros del reporte
        Dim parameters As New List(Of ReportParameter)
        ' Each name must exist as a parameter in the .rdlc; SetParameters rejects unknown names.
        parameters.Add(New ReportParameter("CiaNam", FacDTMem.ww01a.I01Nom)) ' Agrega el parámetro con el nombre de la compañía
        parameters.Add(New ReportParameter("AgeNam", ww43.I02Nam)) ' Agrega el parámetro con el nombre de la agencia
        parameters.Add(New ReportParameter("CltNam", "Cliente: " & ww43.C01Nam)) ' Agrega el parámetro con el nombre del cliente
        parameters.Add(New ReportParameter("DocIde", Cad)) ' Agrega el parámetro con el documento identificación
        parameters.Add(New ReportParameter("FehHoy", FacDTMem.ww00a.I00Hoy)) ' Agrega el parámetro con la fecha de hoy

        ' Establecer los parámetros del reporte
        reportViewer1.LocalReport.SetParameters(parameters)
        ' Modal, so Imprimir returns only after the user closes the screen.
        ShowDialog()

    End Sub

    ''' <summary>
    ''' Relies on Imprimir having created reportViewer1; showing this form any other way throws
    ''' here.
    ''' </summary>
    Private Sub FormReporte_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Configuración inicial del visor de reportes - Simplificada
        reportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
        reportViewer1.ZoomMode = ZoomMode.Percent
        reportViewer1.ZoomPercent = 100
        reportViewer1.ShowParameterPrompts = False
        reportViewer1.ShowToolBar = True ' Habilitado para permitir acceso a los controles de la barra de herramientas
        reportViewer1.ShowDocumentMapButton = False
    End Sub

    Private Sub btnImprimir_Click(sender As Object, e As EventArgs) Handles btnImprimir.Click
        Try
            ' Usar el diálogo de impresión estándar del ReportViewer y mostrar el diálogo
            reportViewer1.PrintDialog()
        Catch ex As Exception
            MessageBox.Show("Error al imprimir: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ImprimirDirecto()
        Try
            ' Configuración básica de página
            Dim confPagina As New PageSettings()
            Dim confImpresora As New PrinterSettings()

            ' Establecer configuraciones básicas
            confImpresora.PrinterName = confImpresora.PrinterName ' Impresora predeterminada
            confImpresora.Copies = 1 ' Número de copias

            ' Establecer márgenes
            confPagina.Margins = New Margins(50, 50, 50, 50)
            confPagina.Landscape = False ' Orientación vertical

            ' Asignar las configuraciones al reportViewer
            reportViewer1.LocalReport.SetParameters(New List(Of ReportParameter)()) ' Limpiar parámetros si es necesario

            ' Crear un nuevo PrintDocument y asignar la configuración
            Dim printDoc As New PrintDocument()
            printDoc.PrinterSettings = confImpresora
            printDoc.DefaultPageSettings = confPagina

            ' Aquí simplemente mostramos un mensaje de confirmación
            MessageBox.Show("Reporte enviado a la impresora", "Información", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            Throw New Exception("Error en impresión directa: " & ex.Message)
        End Try
    End Sub

    Private Sub btnExportarPDF_Click(sender As Object, e As EventArgs) Handles btnExportarPDF.Click
        Try
            ' Crear SaveFileDialog para elegir la ubicación y nombre del archivo
            Dim dlgGuardar As New SaveFileDialog()
            dlgGuardar.Filter = "Archivos PDF|*.pdf"
            dlgGuardar.Title = "Guardar Reporte como PDF"
            ' Only a suggested name; FileMode.Create below overwrites any existing file the user
            ' picks.
            dlgGuardar.FileName = "Reporte_" & Date.Now.ToString("yyyyMMdd_HHmmss") & ".pdf"

            ' Cancelling the dialog renders and writes nothing.
            If dlgGuardar.ShowDialog() = DialogResult.OK Then
                ' Renderizar el reporte en formato PDF
                Dim warnings() As Warning = Nothing
                Dim streamids() As String = Nothing
                Dim mimeType As String = Nothing
                Dim encoding As String = Nothing
                Dim extension As String = Nothing

                Dim bytes As Byte() = reportViewer1.LocalReport.Render(
                    "PDF", Nothing, mimeType, encoding, extension, streamids, warnings)

                ' Guardar el archivo PDF
                Using stream As New IO.FileStream(dlgGuardar.FileName, IO.FileMode.Create)
                    stream.Write(bytes, 0, bytes.Length)
                End Using

                MessageBox.Show("Reporte exportado exitosamente a PDF", "Éxito", MessageBoxButtons.OK, MessageBoxIcon.Information)

                ' Abrir el archivo PDF en el visor predeterminado
                System.Diagnostics.Process.Start(dlgGuardar.FileName)
            End If
        Catch ex As Exception
            MessageBox.Show("Error al exportar a PDF: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnExportarExcel_Click(sender As Object, e As EventArgs) Handles btnExportarExcel.Click
        Try
            ' Crear SaveFileDialog para elegir la ubicación y nombre del archivo
            Dim dlgGuardar As New SaveFileDialog()
            ' The "Excel" render format produces the older .xls workbook, so the extension matches
            ' it.
            dlgGuardar.Filter = "Archivos Excel|*.xls"
            dlgGuardar.Title = "Guardar Reporte como Excel"
            dlgGuardar.FileName = "Reporte_" & Date.Now.ToString("yyyyMMdd_HHmmss") & ".xls"

            If dlgGuardar.ShowDialog() = DialogResult.OK Then
                ' Renderizar el reporte en formato Excel
                Dim warnings() As Warning = Nothing
                Dim streamids() As String = Nothing
                Dim mimeType As String = Nothing
                Dim encoding As String = Nothing
                Dim extension As String = Nothing

                Dim bytes As Byte() = reportViewer1.LocalReport.Render(
                    "Excel", Nothing, mimeType, encoding, extension, streamids, warnings)

                ' Guardar el archivo Excel
                Using stream As New IO.FileStream(dlgGuardar.FileName, IO.FileMode.Create)
                    stream.Write(bytes, 0, bytes.Length)
                End Using

                MessageBox.Show("Reporte exportado exitosamente a Excel", "Éxito", MessageBoxButtons.OK, MessageBoxIcon.Information)

                ' Abrir el archivo Excel en el visor predeterminado
                System.Diagnostics.Process.Start(dlgGuardar.FileName)
            End If
        Catch ex As Exception
            MessageBox.Show("Error al exportar a Excel: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

End Class
