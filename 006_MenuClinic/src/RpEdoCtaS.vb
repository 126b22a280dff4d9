''' <summary>
''' Prints or previews the Rp11EdoCtaSer Crystal report for one customer. RpEdoCtaSer asks for print
''' options first and builds nothing if the user cancels. It then sets the TxCia header from the
''' shared wg01 record, a fixed contact block in TxInfo and the trimmed customer name in TxCus,
''' binds a copy of the caller's rows, and prints one copy on the selected printer or shows the
''' report in a viewer dialog. Finally disposes the dialog and the report, and errors are thrown on
''' to the caller.
''' </summary>
Public Class RpEdoCtaS
    Dim DtRep As Object = New System.Data.DataTable
    Dim WrkDateD As DateTime
    Dim WrkDateH As DateTime
    '--------------------------------------------------------------------
    Public Sub RpEdoCtaSer(ByRef pData As DataTable, ByVal pCusNam As String)
        Dim DsRpVagrant As DsEdoCtaS = New DsEdoCtaS
        Dim MiRpt As Rp11EdoCtaSer
        Dim dt As New System.Data.DataTable
        Dim TextoCia As CrystalDecisions.CrystalReports.Engine.TextObject
        Dim OpcionesImpresion As New HsUtil.OpcionesImpresion
        '*****************************************************************************

        If OpcionesImpresion.ShowDialog = Windows.Forms.DialogResult.Cancel Then

            ' Freed here because this exit comes before the Try whose Finally would free it.
            OpcionesImpresion.Dispose()
            Exit Sub

        End If
        MiRpt = New Rp11EdoCtaSer
        Try
            TextoCia = MiRpt.Section2.ReportObjects().Item("TxCia")
            TextoCia.Text = SaguComun.ClinDTMem.wg01.G01NAM.Trim
            '
            TextoCia = MiRpt.Section2.ReportObjects().Item("TxInfo")
            TextoCia.Text = "Springfield, ST, 00000" + vbCrLf +
                  "Ph: (555) 010.00.00" + vbCrLf +
                  "Fax:(555) 010.00.01" + vbCrLf +
                  "office@mail.example "
            TextoCia = MiRpt.Section2.ReportObjects().Item("TxCus")
            TextoCia.Text = "Customer: " + pCusNam.Trim
            dt = DsRpVagrant.Tables(0).Clone
            ' Only this copy of pData reaches the report, so the caller's table is left as it is.
            dt = pData.Copy
            MiRpt.SetDataSource(dt)

            If OpcionesImpresion.OpcionesImpresion.PorImpresora Then
                MiRpt.PrintOptions.PrinterName = OpcionesImpresion.OpcionesImpresion.PrinterSetting.PrinterName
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

End Class
