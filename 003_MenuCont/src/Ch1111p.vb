Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Drawing.Printing
Imports SaguComun
''' <summary>
''' Keeps a private copy of a balance table and a title, then prints one of four report layouts from
''' them; each public Ch1111p* method pairs with exactly one private ImprimirBalance* routine.
''' </summary>
Public Class Ch1111p

    'ok chequeada marzo 2023
    Dim DT11b As DataTable = Nothing
    ''' <summary>
    ''' Each print routine appends "  (Moneda Nacional)" to this value before writing it into the
    ''' report header.
    ''' </summary>
    Dim Titulo1 As String
#Region "Balance de Comprobacion. ok chequeada marzo 2023"
    ''' <summary>
    ''' Entry for the layout printed by ImprimirBalance4a; if pDT11b is Nothing, Copy throws before
    ''' any dialog opens.
    ''' </summary>
    Public Sub Ch1111p4a(ByRef pDT11b As DataTable, ByRef pTit1 As String)

        DT11b = pDT11b.Copy
        Titulo1 = pTit1
        ImprimirBalance4a()
    End Sub
    ''' <summary>
    ''' Entry for ImprimirBalance4b, which uses the "txtTitulo1" header object instead of
    ''' "txtTitulo".
    ''' </summary>
    Public Sub Ch1111p4b(ByRef pDT11b As DataTable, ByRef pTit1 As String)

        DT11b = pDT11b.Copy
        Titulo1 = pTit1
        ImprimirBalance4b()
    End Sub
    ''' <summary>
    ''' Entry for ImprimirBalance6a, which uses the report class ending in B.
    ''' </summary>
    Public Sub Ch1111p6a(ByRef pDT11b As DataTable, ByRef pTit1 As String)
        DT11b = pDT11b.Copy
        Titulo1 = pTit1
        ImprimirBalance6a()
    End Sub

    ''' <summary>
    ''' Entry for ImprimirBalance6b, which shares its dataset type with 4b but uses a different
    ''' report class.
    ''' </summary>
    Public Sub Ch1111p6b(ByRef pDT11b As DataTable, ByRef pTit1 As String)
        DT11b = pDT11b.Copy
        Titulo1 = pTit1
        ImprimirBalance6b()
    End Sub
    ''' <summary>
    ''' Asks for print options, writes the header texts, binds the copied table, then either prints
    ''' or opens a viewer.
    ''' </summary>
    Private Sub ImprimirBalance4a()

        Dim dtsBC As New dsCh1110BalanceComprobacion
        Dim dtBC As New DataTable
        Dim oT As TextObject
        Dim oOp As New HsUtil.OpcionesImpresion
        ' On Cancel the dialog is disposed here, because the Try and its Finally have not been
        ' reached yet and no report has been created.
        If oOp.ShowDialog = Windows.Forms.DialogResult.Cancel Then
            oOp.Dispose()
            Exit Sub
        End If
        ' The wait cursor covers report loading and is set back to the arrow before printing or
        ' showing the viewer; the Finally resets it again if an error occurs.
        Me.Cursor = Cursors.WaitCursor
        Dim Bc As New Ch1110BalanceComprobacion
        Try
            ' The names passed to ReportObjects must match text objects in this report class's
            ' Section2.
            oT = Bc.Section2.ReportObjects("txCompania")
            ' The company name comes from the shared ConDTMem.wCon01c record and is trimmed of
            ' padding.
            oT.Text = ConDTMem.wCon01c.C01Nom.Trim
            oT = Bc.Section2.ReportObjects("txtTitulo")
            oT.Text = Titulo1 & "  (Moneda Nacional)"
            dtBC = dtsBC.Tables(0).Clone
            dtBC = DT11b.Copy
            ' The report is bound to a fresh copy of DT11b, so DT11b stays unchanged for any later
            ' print.
            Bc.SetDataSource(dtBC)
            Me.Cursor = Cursors.Arrow
            ' PorImpresora picks between direct printing and on-screen preview.
            If oOp.OpcionesImpresion.PorImpresora Then
                Bc.PrintOptions.PrinterName = oOp.OpcionesImpresion.PrinterSetting.PrinterName
                ' Prints one uncollated copy; start and end pages of 0 print every page.
                Bc.PrintToPrinter(1, False, 0, 0)
            Else
                Dim oImpresion As New HsUtil.ImpresionPantalla
                ' The viewer is modal, so the report stays alive until the user closes it and the
                ' Finally disposes it.
                oImpresion.CRViewer.ReportSource = Bc
                oImpresion.ShowDialog()
                oImpresion.Dispose()
                oImpresion = Nothing

            End If
        Catch ex As Exception

            ' The exception is raised again to the caller after the Finally has disposed the
            ' dialog and the report and reset the cursor.
            Throw ex
        Finally
            oOp.Dispose()
            Bc.Dispose()
            Me.Cursor = Cursors.Arrow

        End Try
    End Sub

    ''' <summary>
    ''' Same flow as ImprimirBalance4a, using the B dataset and report class.
    ''' </summary>
    Private Sub ImprimirBalance6a()

        Dim dtsBC As New dsCh1110BalanceComprobacionB
        Dim dtBC As New DataTable
        Dim oT As TextObject
        Dim oOp As New HsUtil.OpcionesImpresion
        If oOp.ShowDialog = Windows.Forms.DialogResult.Cancel Then
            oOp.Dispose()
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        Dim Bc As New Ch1110BalanceComprobacionB
        Try
            oT = Bc.Section2.ReportObjects("txCompania")
            oT.Text = ConDTMem.wCon01c.C01Nom.Trim
            oT = Bc.Section2.ReportObjects("txtTitulo")
            oT.Text = Titulo1 & "  (Moneda Nacional)"
            dtBC = dtsBC.Tables(0).Clone
            dtBC = DT11b.Copy
            Bc.SetDataSource(dtBC)
            Me.Cursor = Cursors.Arrow
            If oOp.OpcionesImpresion.PorImpresora Then
                Bc.PrintOptions.PrinterName = oOp.OpcionesImpresion.PrinterSetting.PrinterName
                Bc.PrintToPrinter(1, False, 0, 0)
            Else
                Dim oImpresion As New HsUtil.ImpresionPantalla
                oImpresion.CRViewer.ReportSource = Bc
                oImpresion.ShowDialog()
                oImpresion.Dispose()
                oImpresion = Nothing

            End If
        Catch ex As Exception

            Throw ex
        Finally
            oOp.Dispose()
            Bc.Dispose()
            Me.Cursor = Cursors.Arrow

        End Try
    End Sub

    ''' <summary>
    ''' Same flow as ImprimirBalance4a, but the title goes into "txtTitulo1" of the g4 report class.
    ''' </summary>
    Private Sub ImprimirBalance4b()

        Dim dtsBC As New dsCh1110BalanceComprobacionG
        Dim dtBC As New DataTable
        Dim oT As TextObject
        Dim oOp As New HsUtil.OpcionesImpresion
        If oOp.ShowDialog = Windows.Forms.DialogResult.Cancel Then
            oOp.Dispose()
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        Dim Bc As New Ch1110g4BalanceComprobacion
        Try
            oT = Bc.Section2.ReportObjects("txCompania")
            oT.Text = ConDTMem.wCon01c.C01Nom.Trim
            ' This layout names its title object "txtTitulo1"; using "txtTitulo" here would not
            ' match the report.
            oT = Bc.Section2.ReportObjects("txtTitulo1")
            oT.Text = Titulo1 & "  (Moneda Nacional)"
            dtBC = dtsBC.Tables(0).Clone
            dtBC = DT11b.Copy
            Bc.SetDataSource(dtBC)
            Me.Cursor = Cursors.Arrow
            If oOp.OpcionesImpresion.PorImpresora Then
                Bc.PrintOptions.PrinterName = oOp.OpcionesImpresion.PrinterSetting.PrinterName
                Bc.PrintToPrinter(1, False, 0, 0)
            Else
                Dim oImpresion As New HsUtil.ImpresionPantalla
                oImpresion.CRViewer.ReportSource = Bc
                oImpresion.ShowDialog()
                oImpresion.Dispose()
                oImpresion = Nothing

            End If
        Catch ex As Exception

            Throw ex
        Finally
            oOp.Dispose()
            Bc.Dispose()
            Me.Cursor = Cursors.Arrow

        End Try
    End Sub


    ''' <summary>
    ''' Same flow as ImprimirBalance4b, with the G report class in place of the g4 class.
    ''' </summary>
    Private Sub ImprimirBalance6b()

        Dim dtsBC As New dsCh1110BalanceComprobacionG
        Dim dtBC As New DataTable
        Dim oT As TextObject
        Dim oOp As New HsUtil.OpcionesImpresion
        If oOp.ShowDialog = Windows.Forms.DialogResult.Cancel Then
            oOp.Dispose()
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        Dim Bc As New Ch1110BalanceComprobacionG
        Try
            oT = Bc.Section2.ReportObjects("txCompania")
            oT.Text = ConDTMem.wCon01c.C01Nom.Trim
            ' As in 4b, the title object in this layout is "txtTitulo1".
            oT = Bc.Section2.ReportObjects("txtTitulo1")
            oT.Text = Titulo1 & "  (Moneda Nacional)"
            dtBC = dtsBC.Tables(0).Clone
            dtBC = DT11b.Copy
            Bc.SetDataSource(dtBC)
            Me.Cursor = Cursors.Arrow
            If oOp.OpcionesImpresion.PorImpresora Then
                Bc.PrintOptions.PrinterName = oOp.OpcionesImpresion.PrinterSetting.PrinterName
                Bc.PrintToPrinter(1, False, 0, 0)
            Else
                Dim oImpresion As New HsUtil.ImpresionPantalla
                oImpresion.CRViewer.ReportSource = Bc
                oImpresion.ShowDialog()
                oImpresion.Dispose()
                oImpresion = Nothing

            End If
        Catch ex As Exception

            Throw ex
        Finally
            oOp.Dispose()
            Bc.Dispose()
            Me.Cursor = Cursors.Arrow

        End Try
    End Sub
#End Region


End Class
