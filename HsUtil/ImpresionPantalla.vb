''' <summary>
''' Report preview: CRViewer shows the report the caller hands it (CRViewer.ReportSource = report)
''' before ShowDialog.
''' </summary>
Public Class ImpresionPantalla

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Close()
    End Sub
End Class
