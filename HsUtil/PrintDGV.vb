Imports System.Drawing.Printing
''' <summary>
''' Prints a DataGridView as it is on screen: the title, the visible columns' headers and every
''' row, page after page. The pages are first shown in a preview; its Imprimir button sends them
''' to the default printer.
''' </summary>
Public Class PrintDGV

    Private WithEvents Documento As New PrintDocument
    Private wDgv As DataGridView
    Private wTitulo As String = ""
    ''' <summary>
    ''' Index of the next grid row to draw; it persists across PrintPage calls so each page resumes
    ''' where the previous one stopped, and BeginPrint resets it.
    ''' </summary>
    Private wFila As Integer = 0
    Private wHorizontal As Boolean = False
    ''' <summary>
    ''' Count of pages drawn in the current run, shown in each page header.
    ''' </summary>
    Friend Paginas As Integer = 0

    Public Sub Print_DataGridView(ByVal pDgv As DataGridView, ByVal pTitulo As String)
        wDgv = pDgv
        wTitulo = pTitulo
        Documento.DocumentName = pTitulo
        ' Landscape is chosen when the visible column widths add up to more than 750, e.g. three
        ' columns of 300 (900 in all).
        wHorizontal = Columnas.Sum(Function(c) c.Width) > 750
        ' Preview pages drawn here (1/100 inch = 1 pixel), as the printer would get them.
        Dim wAncho As Integer = If(wHorizontal, 1100, 850), wAlto As Integer = If(wHorizontal, 850, 1100)
        Dim Vista As New VistaPrevia
        Vista.Text = "Vista Previa - " & pTitulo
        ' Called directly because the preview is not a PrintDocument run; it sets wFila and
        ' Paginas to 0 so the loop starts at row 0 on page 1.
        Documento_BeginPrint(Documento, Nothing)
        Do
            Dim Hoja As New Bitmap(wAncho, wAlto)
            Dim e As PrintPageEventArgs
            Using g As Graphics = Graphics.FromImage(Hoja)
                g.Clear(Color.White)
                ' The margin bounds are the page inset by 50 on every side, e.g. 750 by 1000 in
                ' portrait, and PrintPage draws only inside them.
                e = New PrintPageEventArgs(g, New Rectangle(50, 50, wAncho - 100, wAlto - 100), New Rectangle(0, 0, wAncho, wAlto), Nothing)
                Documento_PrintPage(Documento, e)
            End Using
            Vista.Hojas.Controls.Add(New PictureBox With {.Image = Hoja, .Size = Hoja.Size, .BorderStyle = BorderStyle.FixedSingle})
            ' PrintPage sets HasMorePages on each return, so the loop ends after the page that
            ' drew the last row.
            If Not e.HasMorePages Then Exit Do
        Loop
        ' Documento.Print raises BeginPrint again through its Handles clause, so the paper run
        ' restarts at row 0 instead of after the preview's last row.
        AddHandler Vista.BtnImprimir.Click, AddressOf Imprimir
        Vista.ShowDialog()
        Vista.Dispose()
    End Sub

    Private Sub Imprimir(sender As Object, e As EventArgs)
        Try
            ' Orientation matters only for the real print; the preview sized its bitmaps from
            ' wHorizontal directly.
            Documento.DefaultPageSettings.Landscape = wHorizontal
            Documento.Print()
        Catch ex As Exception
            MessageBox.Show("No se pudo imprimir: " & ex.Message, wTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Friend Class VistaPrevia
        Inherits Form
        Friend Hojas As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True, .FlowDirection = FlowDirection.TopDown, .WrapContents = False, .BackColor = Color.Gray}
        Friend BtnImprimir As New Button With {.Text = "Imprimir", .Dock = DockStyle.Top, .Height = 30}
        Public Sub New()
            Controls.Add(Hojas)
            Controls.Add(BtnImprimir)
            Size = New Size(950, 750)
            StartPosition = FormStartPosition.CenterScreen
            WindowState = FormWindowState.Maximized
        End Sub
    End Class

    Private Function Columnas() As List(Of DataGridViewColumn)
        ' Visible columns in on-screen order (DisplayIndex) rather than collection order, so
        ' hidden or moved columns print as the user sees them.
        Return wDgv.Columns.Cast(Of DataGridViewColumn).Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).ToList
    End Function

    Private Sub Documento_BeginPrint(sender As Object, e As PrintEventArgs) Handles Documento.BeginPrint
        wFila = 0
        Paginas = 0
    End Sub

    Private Sub Documento_PrintPage(sender As Object, e As PrintPageEventArgs) Handles Documento.PrintPage
        Dim wCols = Columnas()
        Dim wArea As Rectangle = e.MarginBounds
        ' Math.Max keeps the division below defined when no column is visible.
        Dim wAncho As Integer = Math.Max(1, wCols.Sum(Function(c) c.Width))
        ' Columns shrink to fit but never grow: 1000 units of width in a 750-wide area scale by
        ' 0.75, and 500 units stay at 1.
        Dim wEscala As Double = Math.Min(1.0, wArea.Width / wAncho)
        Dim wY As Single = wArea.Top
        Paginas += 1
        Using Letra As New Font("Arial", 8), Negrita As New Font("Arial", 10, FontStyle.Bold)
            ' One text line plus 4 units of padding, used for the header row and every data row.
            Dim wAlto As Single = Letra.GetHeight(e.Graphics) + 4
            e.Graphics.DrawString(wTitulo, Negrita, Brushes.Black, wArea.Left, wY)
            e.Graphics.DrawString("Pagina " & Paginas, Letra, Brushes.Black, wArea.Right - 60, wY)
            wY += Negrita.GetHeight(e.Graphics) + 8
            Dim wX As Single = wArea.Left
            For Each wCol In wCols
                Dim wW = CSng(wCol.Width * wEscala)
                e.Graphics.FillRectangle(Brushes.LightGray, wX, wY, wW, wAlto)
                e.Graphics.DrawRectangle(Pens.Black, wX, wY, wW, wAlto)
                e.Graphics.DrawString(wCol.HeaderText, Letra, Brushes.Black, New RectangleF(wX + 2, wY + 2, wW - 4, wAlto))
                wX += wW
            Next
            wY += wAlto
            ' The loop tests wFila, which survives between calls, so each page picks up at the
            ' first row not yet drawn.
            Do While wFila < wDgv.Rows.Count
                Dim wRow As DataGridViewRow = wDgv.Rows(wFila)
                ' The grid's new-row placeholder is skipped, but wFila still moves past it.
                If Not wRow.IsNewRow Then
                    ' A row that would cross the bottom margin is left for the next page; wFila is
                    ' not advanced, so that row prints first there, under a repeated title and
                    ' header row.
                    If wY + wAlto > wArea.Bottom Then
                        e.HasMorePages = True
                        Return
                    End If
                    wX = wArea.Left
                    For Each wCol In wCols
                        Dim wW = CSng(wCol.Width * wEscala)
                        e.Graphics.DrawRectangle(Pens.Black, wX, wY, wW, wAlto)
                        e.Graphics.DrawString(Convert.ToString(wRow.Cells(wCol.Index).FormattedValue), Letra, Brushes.Black,
                                              New RectangleF(wX + 2, wY + 2, wW - 4, wAlto))
                        wX += wW
                    Next
                    wY += wAlto
                End If
                wFila += 1
            Loop
        End Using
        ' Reached only after every row has been drawn.
        e.HasMorePages = False
    End Sub
End Class
