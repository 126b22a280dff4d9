Imports System.Reflection
Imports MenuFact

''' <summary>Quotations (IN4706a) from the main menu: list a customer's quotations and delete an expired one.</summary>
Public Class CotizacionesTests
    Implements IDisposable
    ''' <summary>
    ''' Drives the quotation screen IN4706a, opened from the main menu, and the quotation line class
    ''' directly, against a seeded customer and quotation. The constructor seeds customer Clt and a
    ''' header Doc for company 1, branch 1, issued 2026-01-05 and due 2026-01-10, with one line.
    ''' Limpiar deletes the lines, the header and the customer. It runs both before seeding and on
    ''' Dispose.
    ''' </summary>
    Const Clt As Integer = 9700003, Doc As Integer = 970003

    Public Sub New()
        Facturacion.Entrar()
        Limpiar()
        BaseDatos.Sql("INSERT INTO CLT01 (C01COD, C01NAM, C01NAML, C01SIT) VALUES (@p0, 'CLIENTE COTIZA', 'CLIENTE COTIZA', 'A');" &
                      "INSERT INTO INV47HED (I47CIA, I47AGE, I47DOC, I47CLT, I47DIV, I47EMI, I47VCM) VALUES (1, 1, @p1, @p0, 1, '2026-01-05', '2026-01-10');" &
                      "INSERT INTO INV48MOV (I48CIA, I48AGE, I48DOC, I48TIP, I48COD) VALUES (1, 1, @p1, 1, 1)", Clt, Doc)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Limpiar()
    End Sub

    Private Sub Limpiar()
        BaseDatos.Sql("DELETE FROM INV48MOV WHERE I48DOC = @p1; DELETE FROM INV47HED WHERE I47DOC = @p1; DELETE FROM CLT01 WHERE C01COD = @p0", Clt, Doc)
    End Sub

    <Fact>
    Public Sub Cotizacion_Vencida_Se_Elimina_Con_Sus_Lineas()
        Dim m = Facturacion.Menu
        m.TxtCltNro.Text = Clt.ToString : m.TxtDocNro.Text = ""
        ' -1 marks that the screen's handler never ran, as distinct from a grid with no rows.
        Dim Filas As Integer = -1
        Dialogos.AlAbrir(Of IN4706a)(Sub(f)
                                         ' BeginInvoke defers the work to the dialog's message
                                         ' loop, so the grid is read after the screen has finished
                                         ' opening. Close then ends the dialog and lets the menu
                                         ' click return.
                                         f.BeginInvoke(Sub()
                                                           Filas = f.DGInv47.RowCount
                                                           If Filas > 0 Then
                                                               Dim c = f.DGInv47.Columns("BtnEli").Index
                                                               f.DGInv47.CurrentCell = f.DGInv47.Rows(0).Cells(c)
                                                               Facturacion.Celda(f.DGInv47, c, 0)
                                                           End If
                                                           f.Close()
                                                       End Sub)
                                     End Sub)
        m.BtnIN4706a.PerformClick()
        Assert.Equal(1, Filas)
        Assert.True(Dialogos.Dijo("Seguro que quiere Eliminar la Cotizacion: " & Doc))
        ' Deleting must remove both the header and its line, each checked as a Count(*) converted
        ' to Long.
        Assert.Equal(0L, CLng(BaseDatos.Valor("SELECT Count(*) FROM INV47HED WHERE I47DOC = @p0", Doc)))
        Assert.Equal(0L, CLng(BaseDatos.Valor("SELECT Count(*) FROM INV48MOV WHERE I48DOC = @p0", Doc)))
    End Sub
    <Fact>
    Public Sub Linea_Agregada_Antes_De_Leer_La_Cotizacion_Se_Graba_Como_Linea_Uno()
        Dim ww47 As New clInv47 With {.I47Age = 1, .I47Doc = Doc, .I47Div = 1}
        Dim ww48 As New clInv48 With {.I48Tip = 1, .I48Cod = 2, .I48Prv = 1, .I48Fab = "TST-COTIZA", .I48Can = -2}
        ww48.AgregaRegistro()
        ' The line is added before any header is read. The expected row shows I48INP stored as 1
        ' and division 1, as set on the header object.
        ww48.GrabaFromDt(ww47)
        Assert.False(ww48.IOerror, String.Join(" | ", Dialogos.Mensajes))
        Assert.Equal("1 TST-COTIZA 1", String.Join(" ", BaseDatos.Leer("SELECT I48INP, I48FAB, I48DIV FROM INV48MOV WHERE I48DOC = @p0 AND I48COD = 2", Doc).Rows(0).ItemArray))
    End Sub
End Class
