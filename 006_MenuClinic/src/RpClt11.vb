' Prints or previews the Cc1106rc Crystal Reports document over the caller's DataTable, headed by
' the company name and the period between two dates. RpClt11c formats the period through
' ArmaPeriodo and asks for print options. It then either sends the report to the chosen printer or
' shows it in a viewer dialog.
Imports CrystalDecisions.CrystalReports.Engine
Imports SaguComun

Public Class RpClt11

    Private DtRep As Object = New DataTable
    Private WrkDateD As Date
    Private WrkDateH As Date
    Private WrkPerio As String

    Public Sub RpClt11c(ByRef pData As DataTable, pDes As String, pHas As String)
        ArmaPeriodo(pDes, pHas)
        Dim ds As New DsClt11c
        Dim Dt As New DataTable
        Dim txtobj As TextObject
        Dim Opciones As New HsUtil.OpcionesImpresion
        ' Cancelling returns without building a report. ArmaPeriodo has already run, so unreadable
        ' dates fail before this dialog appears.
        If Opciones.ShowDialog = DialogResult.Cancel Then
            Opciones.Dispose()
        Else

            Dim rpt As New Cc1106rc
            Try
                txtobj = CType(rpt.Section2.ReportObjects("TxCia"), CrystalDecisions.CrystalReports.Engine.TextObject)
                txtobj.Text = ClinDTMem.wg01.G01NAM.Trim
                txtobj = CType(rpt.Section2.ReportObjects("TxPeriodo"), CrystalDecisions.CrystalReports.Engine.TextObject)
                txtobj.Text = WrkPerio
                Dt = ds.Tables(0).Clone
                ' The report is bound to a copy of the data, so pData itself is not bound to it.
                Dt = pData.Copy
                rpt.SetDataSource(Dt)
                If Opciones.OpcionesImpresion.PorImpresora Then
                    rpt.PrintOptions.PrinterName = Opciones.OpcionesImpresion.PrinterSetting.PrinterName
                    rpt.PrintToPrinter(1, False, 0, 0)
                Else
                    Dim ImpPantalla As New HsUtil.ImpresionPantalla
                    ImpPantalla.CRViewer.ReportSource = rpt
                    ImpPantalla.ShowDialog()
                    ImpPantalla.Dispose()
                    ImpPantalla = Nothing
                End If
            Catch ex As Exception
                Throw ex
            Finally
                ' The options dialog and the report are disposed whether printing succeeded or an
                ' exception escaped.
                Opciones.Dispose()
                rpt.Dispose()
            End Try
        End If

    End Sub
    Private Sub ArmaPeriodo(pDes As Object, pHas As Object)
        ' CType parses the strings by the current culture and throws InvalidCastException on text
        ' that isn't a date. The period shows each date as a month abbreviation, a two-digit day
        ' and a four-digit year.
        WrkDateD = CType(pDes, Date)
        WrkDateH = CType(pHas, Date)
        WrkPerio = "Period from: " & String.Format("{0:MMM-dd-yyyy}", WrkDateD) & " to " & String.Format("{0:MMM-dd-yyyy}", WrkDateH)
    End Sub

End Class
