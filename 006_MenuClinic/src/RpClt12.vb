''' <summary>
''' Prints or previews a Crystal report for a date period. RpClt12a first turns the two period
''' bounds into a header line through ArmaPeriodo, then shows the print-options dialog and leaves on
''' cancel before any report exists. Otherwise it fills the TxCia and TxPeriodo text objects, binds
''' a copy of the caller's rows, and sends the report to the chosen printer or to a viewer dialog,
''' disposing both the dialog and the report in Finally.
''' </summary>
Public Class RpClt12
    Dim DtRep As Object = New System.Data.DataTable
    Dim WrkDateD As DateTime
    Dim WrkDateH As DateTime
    Dim WrkPerio As String
    '--------------------------------------------------------------------
    Public Sub RpClt12a(ByRef pData As DataTable, ByVal pDes As String, ByVal pHas As String)
        ' Must run before TxPeriodo is filled, since that text is read from WrkPerio.
        ArmaPeriodo(pDes, pHas)
        Dim DsRpVagrant As DsClt12a = New DsClt12a
        Dim MiRpt As Cc1208ra
        Dim dt As New System.Data.DataTable
        Dim TextoCia As CrystalDecisions.CrystalReports.Engine.TextObject
        Dim OpcionesImpresion As New HsUtil.OpcionesImpresion
        '*****************************************************************************
        If OpcionesImpresion.ShowDialog = Windows.Forms.DialogResult.Cancel Then
            OpcionesImpresion.Dispose()
            Exit Sub
        End If
        MiRpt = New Cc1208ra
        Try
            TextoCia = MiRpt.Section2.ReportObjects().Item("TxCia")
            TextoCia.Text = SaguComun.ClinDTMem.wg01.G01NAM.Trim
            '
            TextoCia = MiRpt.Section2.ReportObjects().Item("TxPeriodo")
            TextoCia.Text = WrkPerio

            dt = DsRpVagrant.Tables(0).Clone
            dt = pData.Copy
            MiRpt.SetDataSource(dt)

            If OpcionesImpresion.OpcionesImpresion.PorImpresora Then
                MiRpt.PrintOptions.PrinterName = OpcionesImpresion.OpcionesImpresion.PrinterSetting.PrinterName
                ' One copy, not collated; start and end pages of 0 print every page.
                MiRpt.PrintToPrinter(1, False, 0, 0)
            Else
                Dim X As New HsUtil.ImpresionPantalla
                X.CRViewer.ReportSource = MiRpt
                X.ShowDialog()
                X.Dispose()
                X = Nothing
            End If
        Catch ex As Exception

            Throw ex
        Finally
            OpcionesImpresion.Dispose()
            MiRpt.Dispose()
        End Try
    End Sub
    '--------------------------------------------------------------------
    '--------------------------------------------------------------------
    Private Sub ArmaPeriodo(ByVal pDes, ByVal pHas)

        ' The parameters are untyped, so they are converted to DateTime here; text that is not a
        ' date throws at this point.
        WrkDateD = pDes
        WrkDateH = pHas
        WrkPerio = "Period from: " + String.Format("{0:MMM-dd-yyyy}", WrkDateD) + " to " + String.Format("{0:MMM-dd-yyyy}", WrkDateH)

    End Sub
    '--------------------------------------------------------------------

End Class
