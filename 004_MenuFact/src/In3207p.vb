' Prints an inventory balance list for one client directly through System.Drawing printing, with
' no report engine. Prg_In3207p takes the clInv32 that holds the rows, fixes the header date, lets
' the user pick a printer and starts the job. The PrintDocument then calls
' PrintDocument1_PrintPage once for each page. Each page redraws the heading through PrintHeader
' and continues the rows of Dt32m from a static index that survives between page events and is
' reset after the last row. Columns sit at fixed offsets from the left margin, so header captions
' and data columns must be moved together.
Option Strict Off
Option Explicit On

Imports System.Drawing.Printing
Imports SaguFact

Public Class In3207p

    'Reporte de Existencia de Inventario

    Dim ww32m As clInv32
    Dim wDate As Date
    Dim FechaHoy As String

    ''' <summary>
    ''' Leaves the data holder empty; Prg_In3207p must run before any page prints, because the page
    ''' handler reads ww32m.
    ''' </summary>
    Public Sub New()
        ww32m = Nothing
    End Sub

    Public Sub Prg_In3207p(ByRef pww32 As clInv32)

        ww32m = pww32
        ' The report date comes from the shared I00Hoy value, not the system clock; the month
        ' abbreviation in the format follows the current culture.
        wDate = FacDTMem.ww00a.I00Hoy
        FechaHoy = "Fecha: " & String.Format("{0:MMM-dd-yyyy}", wDate)

        ' The handler is attached before printing, so each page request from the print job reaches
        ' PrintDocument1_PrintPage.
        Dim pd As New PrintDocument()
        AddHandler pd.PrintPage, AddressOf Me.PrintDocument1_PrintPage

        Dim pdi As New PrintDialog
        pdi.Document = pd
        ' Printing runs only when the user confirms the dialog; the chosen printer settings are
        ' applied to pd through pdi.Document.
        If pdi.ShowDialog = DialogResult.OK Then
            Try
                pd.Print()
            Catch
                MsgBox("Se genero un ERROR al tratar de Imprimir." & vbCrLf & "Tal vez su impresora esta inactiva.")
            End Try
        End If

    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As PrintPageEventArgs)

        '////////////////////////////////////////////////////////////////

        Static Pagina As Integer = 1
        ' i persists across PrintPage calls, so each new page resumes at the first row not yet
        ' printed; it goes back to 0 only after the last row.
        Static i As Integer = 0
        ' Fonts and brush are created for every page and disposed on both exit paths below.
        Dim fontHeader As New Font("Arial", 10, FontStyle.Bold)
        Dim fontTitulo As New Font("Arial", 8, FontStyle.Bold)
        Dim fontTituUnde As New Font("Arial", 8, FontStyle.Bold Or FontStyle.Underline)
        Dim fontdata As New Font("Arial", 7)
        Dim brush As New SolidBrush(Color.Black)
        ' leftMargin is reused as the x coordinate of each column in the loop, so after the first
        ' row it no longer holds the margin.
        Dim leftMargin As Single = e.MarginBounds.Left  'Margen fijo izquierdo
        Dim rightMargin As Single = e.MarginBounds.Right  'Margen fijo derecha
        Dim topMargin As Single = e.MarginBounds.Top
        Dim headerHeight As Single = (fontHeader.GetHeight(e.Graphics))
        Dim tituloHeight As Single = (fontTitulo.GetHeight(e.Graphics))
        Dim lineHeight As Single = (fontdata.GetHeight(e.Graphics))
        Dim yPosition As Single = topMargin  'Margen dinamico superior
        Dim areaPrint As Single = e.MarginBounds.Width

        '******************************************************************

        'Cabezera de la impresión'
        PrintHeader(e, fontHeader, fontTitulo, fontTituUnde, brush, leftMargin, rightMargin, _
                    topMargin, headerHeight, tituloHeight, lineHeight, yPosition)

        'Detalle de la grilla
        '----------------------------'
        Do While i < ww32m.Dt32m.Rows.Count
            Dim row As DataRow = ww32m.Dt32m.Rows(i)

            ' Text columns are left-aligned at fixed offsets from MarginBounds.Left and line up
            ' under the captions drawn by PrintHeader.
            leftMargin = e.MarginBounds.Left + 7
            e.Graphics.DrawString(row("I32AGE").ToString, fontdata, brush, leftMargin, yPosition)
            leftMargin = e.MarginBounds.Left + 32
            e.Graphics.DrawString(row("I32AG3").ToString, fontdata, brush, leftMargin, yPosition)
            leftMargin = e.MarginBounds.Left + 65
            e.Graphics.DrawString(row("I32DOC").ToString, fontdata, brush, leftMargin, yPosition)
            leftMargin = e.MarginBounds.Left + 120
            e.Graphics.DrawString(row("I21FAB").ToString, fontdata, brush, leftMargin, yPosition)
            leftMargin = e.MarginBounds.Left + 200
            e.Graphics.DrawString(row("I21NAM").ToString, fontdata, brush, leftMargin, yPosition)

            ' Quantity columns are right-aligned: x is the column's right edge minus the text
            ' width. With Left = 100 and a value 30 units wide, x = 100 + 510 - 30 = 580, so the
            ' text ends at 610.
            leftMargin = e.MarginBounds.Left + 510 - (e.Graphics.MeasureString(row("I32CANSUM").ToString, fontdata).Width + 0)
            e.Graphics.DrawString(row("I32CANSUM").ToString, fontdata, brush, leftMargin, yPosition)
            leftMargin = e.MarginBounds.Left + 560 - (e.Graphics.MeasureString(row("I32CANRES").ToString, fontdata).Width + 0)
            e.Graphics.DrawString(row("I32CANRES").ToString, fontdata, brush, leftMargin, yPosition)
            leftMargin = e.MarginBounds.Left + 610 - (e.Graphics.MeasureString(row("I32CANTOT").ToString, fontdata).Width + 0)
            e.Graphics.DrawString(row("I32CANTOT").ToString, fontdata, brush, leftMargin, yPosition)

            ' Each row moves down by the data font height plus 2 units of spacing.
            yPosition += lineHeight + 2
            i += 1
            ' The overflow test runs after the row is drawn and after i moves on, so the next page
            ' starts with the following row.
            If yPosition >= e.MarginBounds.Bottom Then
                e.HasMorePages = True  'indica que imprima una siguiente pagina
                fontHeader.Dispose() : fontTitulo.Dispose() : fontTituUnde.Dispose() : fontdata.Dispose() : brush.Dispose()
                Exit Sub
            End If
        Loop

        ' Reached only after all rows are printed: it ends the job and resets i, so a later print
        ' from the same instance starts at the first row.
        e.HasMorePages = False
        i = 0

        ' A closing rule under the last row spans the full margin width.
        Using pen As New Pen(brush)
            e.Graphics.DrawLine(pen, e.MarginBounds.Left, yPosition, _
                                e.MarginBounds.Right, yPosition)
        End Using

        yPosition += lineHeight
        fontHeader.Dispose() : fontTitulo.Dispose() : fontTituUnde.Dispose() : fontdata.Dispose() : brush.Dispose()

    End Sub

    ''' <summary>
    ''' Draws the company, date, client and title lines and the column captions, advancing yPosition
    ''' by reference so the detail rows start just below the captions.
    ''' </summary>
    Private Sub PrintHeader(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal HeadFont As Font, _
                            ByVal TituFont As Font, ByVal TituUnde As Font, ByVal brush As System.Drawing.Brush, _
                            ByVal leftMargin As Single, ByVal RightMargin As Single, ByVal topMargin As Single, _
                            ByVal HeaderHeight As Single, ByVal TituloHeight As Single, _
                            ByVal LineHeight As Single, ByRef yPosition As Single)

        e.Graphics.DrawString(FacDTMem.ww01a.I01Nom.Trim, TituFont, brush, leftMargin, yPosition)
        ' The date is right-aligned against the right margin; its start x is then reused for the
        ' client code, so both line up.
        RightMargin = e.MarginBounds.Right - (e.Graphics.MeasureString(FechaHoy, TituFont).Width + 0)
        e.Graphics.DrawString(FechaHoy, TituFont, brush, RightMargin, yPosition)
        yPosition += (TituloHeight + LineHeight)

        ' C01NamL and C01Cod are read from the clInv32 passed to Prg_In3207p.
        e.Graphics.DrawString("Cliente: " & ww32m.C01NamL, TituFont, brush, leftMargin, yPosition)
        e.Graphics.DrawString("Codigo: " & ww32m.C01Cod, TituFont, brush, RightMargin, yPosition)
        yPosition += (TituloHeight + LineHeight)

        Dim linea As String = "INVENTARIO SEPARADO SEGUN CONVENIO CON EL CLIENTE"
        e.Graphics.DrawString(linea, HeadFont, brush, leftMargin + 110, yPosition)
        yPosition += (HeaderHeight + LineHeight)

        leftMargin = e.MarginBounds.Left   'SETEA EL MARGEN ORIGINAL

        ' Caption offsets 0, 25, 50, 120 and 200 pair with the data offsets in
        ' PrintDocument1_PrintPage; the quantity captions at 465, 520 and 570 sit left of the
        ' right edges 510, 560 and 610 used there.
        e.Graphics.DrawString("Dep", TituUnde, brush, leftMargin, yPosition)
        e.Graphics.DrawString("Age", TituUnde, brush, leftMargin + 25, yPosition)
        e.Graphics.DrawString("Documento", TituUnde, brush, leftMargin + 50, yPosition)
        e.Graphics.DrawString("Cod.Fabrica_", TituUnde, brush, leftMargin + 120, yPosition)
        e.Graphics.DrawString("Descripcion del Producto____________________", TituUnde, brush, leftMargin + 200, yPosition)
        e.Graphics.DrawString("Entradas", TituUnde, brush, leftMargin + 465, yPosition)
        e.Graphics.DrawString("_Salidas", TituUnde, brush, leftMargin + 520, yPosition)
        e.Graphics.DrawString("__Saldo_", TituUnde, brush, leftMargin + 570, yPosition)

        yPosition += TituloHeight
        leftMargin = e.MarginBounds.Left

    End Sub

End Class
