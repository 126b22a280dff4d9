Imports System.Reflection
Imports MenuFact

''' <summary>Transfers between agencies (In4606a): a new request (In4601a) asked of another agency and its detail (In4605a); the request sent (In4601d, In4601e) and received (In4605a).</summary>
Public Class TransferenciasTests
    Implements IDisposable
    ''' <summary>
    ''' Every insert, delete and lookup in this class keys on these constants. Cod is the product's
    ''' numeric code and Fab its text code. Ag2 is the second agency, which ships the goods; the
    ''' requests in these tests come from agency 1.
    ''' </summary>
    Const Cod As Integer = 9707, Fab As String = "TST-9707", Ag2 As Integer = 97

    ''' <summary>
    ''' xUnit builds a new instance for each test, so this setup runs before each test. It signs in
    ''' and clears leftover rows. It calls Facturacion.Agencia for Ag2 with True, which Dispose
    ''' undoes with False. Finally it seeds the product in INV21FAB and gives Ag2 20 units in
    ''' I22EX1.
    ''' </summary>
    Public Sub New()
        Facturacion.Entrar()
        ' Limpiar runs before the inserts as well as in Dispose. A run that stopped early would
        ' otherwise leave rows that clash with these inserts or change the counts the tests
        ' assert.
        Limpiar()
        Facturacion.Agencia(Ag2, True)
        BaseDatos.Sql("INSERT INTO INV21FAB (I21CIA, I21TIP, I21COD, I21PRV, I21FAB, I21NAM, I21SOR) VALUES (1, 1, @p0, 1, @p1, 'PRODUCTO TRASLADO', 0);" &
                      "INSERT INTO INV22EXI (I22CIA, I22AGE, I22TIP, I22COD, I22PRV, I22FAB, I22EX1) VALUES (1, @p2, 1, @p0, 1, @p1, 20)", Cod, Fab, Ag2)
    End Sub

    ''' <summary>
    ''' Dispose reverses the constructor after each test: it deletes the same rows, then calls
    ''' Agencia with False.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Limpiar()
        Facturacion.Agencia(Ag2, False)
    End Sub

    Private Sub Limpiar()
        BaseDatos.Sql("DELETE FROM INV45PED WHERE I45AGE = @p1 OR I45AG3 = @p1; DELETE FROM INV46PED WHERE I46COD = @p0; DELETE FROM INV45I WHERE I45AGES = @p1; DELETE FROM INV45H WHERE I45AGES = @p1;" &
                      "DELETE FROM INV42MOV WHERE I42COD = @p0; DELETE FROM INV41HED WHERE I41TRN IN (161, 162) AND (I41AGE = @p1 OR I41AG3 = @p1); DELETE FROM INV05TRN WHERE I05TRN IN (161, 162);" &
                      "DELETE FROM INV32MOV WHERE I32COD = @p0; DELETE FROM INV31HED WHERE I31TRN IN (161, 162) AND (I31AGE = @p1 OR I31AG3 = @p1);" &
                      "DELETE FROM INV22EXI WHERE I22COD = @p0; DELETE FROM INV21FAB WHERE I21COD = @p0", Cod, Ag2)
    End Sub

    <Fact>
    Public Sub Solicitud_Nueva_Graba_Cabecera_Y_Lineas_Con_Su_Numero_Y_El_Detalle_No_Cambia_La_Agencia()
        ' The counter is read before anything is saved. The request saved below is expected to
        ' take Ide0 + 1. For example, if I00IDE5 is 41, the message must end in "Numero: 42" and
        ' the INV45PED lookup uses document 42.
        Dim Ide0 = CInt(BaseDatos.Valor("SELECT I00IDE5 FROM INV00"))
        ' Vistas gathers every form the handlers receive, so they can be disposed at the end and
        ' counted. Agencia stays 0 unless the In4606a handler reaches its last step.
        Dim Vistas As New List(Of Form), Agencia As Integer = 0
        ' All three handlers are registered before the products button is clicked. The click on
        ' BtnPrdTrf opens In4606a, and the other screens open from inside this handler.
        Dialogos.AlAbrir(Of In4606a)(Sub(f)
                                         Vistas.Add(f)
                                         Try
                                             ' The new-request menu opens In4601a, which the
                                             ' handler below fills and saves. Only after that can
                                             ' the search on the next line find a request from
                                             ' Ag2.
                                             f.MenuIn4601a.PerformClick()
                                             f.TxtAgeSol.Text = "1" : f.ComboQueVer.SelectedIndex = 1 : f.BtnBuscar.PerformClick()
                                             ' First throws if no row from Ag2 was listed, which
                                             ' fails the test. The Finally block still closes the
                                             ' form.
                                             Dim r = f.DgInv45.Rows.Cast(Of DataGridViewRow).First(Function(x) CInt(x.Cells("I45Age").Value) = Ag2)
                                             f.DgInv45.CurrentCell = r.Cells("BtnVer")
                                             ' The cell is made current before Celda is given its
                                             ' column and row index, as a user's click would leave
                                             ' it. BtnVer opens In4605a.
                                             Facturacion.Celda(f.DgInv45, f.DgInv45.Columns("BtnVer").Index, r.Index)
                                             ' This is read after the detail screen has closed.
                                             ' The test name requires the session agency to stay 1
                                             ' rather than take the request's agency.
                                             Agencia = SaguFact.FacDTMem.ww02a.I02Age
                                         Finally
                                             ' The form is closed even when a step throws, so the
                                             ' BtnPrdTrf click below returns.
                                             f.Close()
                                         End Try
                                     End Sub)
        Dialogos.AlAbrir(Of In4601a)(Sub(f)
                                         Vistas.Add(f)
                                         ' One line of 5 units of type 1, product Fab, is asked of
                                         ' Ag2. BtnAgregar adds it to the request before BtnGrabar
                                         ' saves the header and the line.
                                         f.TxtAgeEnv.Text = Ag2.ToString : f.TxtTip.Text = "1" : f.TxtFab.Text = Fab : f.TxtCan.Text = "5"
                                         f.BtnAgregar.PerformClick()
                                         f.BtnGrabar.PerformClick()
                                         f.Close()
                                     End Sub)
        Dialogos.AlAbrir(Of In4605a)(Sub(f)
                                         Vistas.Add(f)
                                         f.Close()
                                     End Sub)
        ' Only the products menu is created directly; its transfer button starts the whole chain
        ' of handlers.
        Dim m As New MBtnProductos
        Facturacion.Clic(m.BtnPrdTrf)
        m.Close() : m.Dispose()
        ' The forms are disposed only here, after the chain has ended, because the handlers still
        ' use them until then.
        Vistas.ForEach(Sub(v) v.Dispose())
        ' On failure, every message shown is joined into the assert text, so the real message can
        ' be seen.
        Assert.True(Dialogos.Dijo("Solicitud de Transferencia Grabada, Numero: " & (Ide0 + 1)), String.Join(" | ", Dialogos.Mensajes))
        ' The columns are joined with spaces: company 1, requesting agency 1 and one item give "1
        ' 1 1".
        Assert.Equal("1 1 1", String.Join(" ", BaseDatos.Leer("SELECT I45CIA, I45AG3, I45ITM FROM INV45PED WHERE I45AGE = @p0 AND I45DOC = @p1", Ag2, Ide0 + 1).Rows(0).ItemArray))
        ' Both quantity columns hold the 5 that was typed; the text code is trimmed before the
        ' compare.
        Assert.Equal("5 5 " & Fab, String.Join(" ", BaseDatos.Leer("SELECT I46CAN, I46CANP, Trim(I46FAB) FROM INV46PED WHERE I46COD = @p0", Cod).Rows(0).ItemArray))
        ' Three forms were seen, one each of In4606a, In4601a and In4605a. This shows that BtnVer
        ' did open the detail screen.
        Assert.Equal(3, Vistas.Count)
        Assert.Equal(1, Agencia)
    End Sub

    ''' <summary>
    ''' The expected strings use Exi's format, "agency EX1 EX2" per row. Without a row for agency 1,
    ''' the send gives agency 1 "0 5" and takes Ag2 from 20 to 15, with 5 in EX2. The receipt then
    ''' moves the 5 to EX1, giving "1 5 0". With the 7/1 row, the send gives "7 6" and the receipt
    ''' gives "12 1". Ag2 stays "15 5" in both cases.
    ''' </summary>
    <Theory>
    <InlineData(False, "1 0 5 | 97 15 5", "1 5 0 | 97 15 5")>
    <InlineData(True, "1 7 6 | 97 15 5", "1 12 1 | 97 15 5")>
    Public Sub Solicitud_Enviada_Y_Recibida_Pasa_Las_Unidades_Una_Vez_A_La_Agencia_Que_Pide_Tenga_O_No_Su_Existencia(ConFila As Boolean, TrasEnvio As String, TrasRecibo As String)
        ' Agency 1, the one asking, with a stock row of its own (7 available, 1 in transit): no screen makes it.
        If ConFila Then BaseDatos.Sql("INSERT INTO INV22EXI (I22CIA, I22AGE, I22TIP, I22COD, I22PRV, I22FAB, I22EX1, I22EX2) VALUES (1, 1, 1, @p0, 1, @p1, 7, 1)", Cod, Fab)
        ' This adds transaction 161 ENVIO with sign '-' and 162 RECIBO with sign '+', each naming
        ' the other in I05TRX. Limpiar deletes both.
        BaseDatos.Sql("INSERT INTO INV05TRN (I05TRN, I05NOM, I05LOK, I05NIV, I05ISG, I05TRX, I05IEX, I05IXX) VALUES (161, 'ENVIO', 'N', 9, '-', 162, 1, 2), (162, 'RECIBO', 'N', 9, '+', 161, 1, 2)")
        ' The in-memory copy of INV05 is reloaded so the screens see the two types just inserted.
        SaguFact.FacDTMem.CargarInv05(0)
        Dim Ide0 = CInt(BaseDatos.Valor("SELECT I00IDE5 FROM INV00"))
        ' Enviado holds the stock between the send and the receipt. Pendientes holds the pending
        ' label of In4601e.
        Dim Enviado As String = "", Pendientes As String = ""
        ' Request from agency 1 to agency 97, through In4606a's menu.
        Dialogos.AlAbrir(Of In4606a)(Sub(f)
                                         Try
                                             f.MenuIn4601a.PerformClick()
                                             f.TxtAgeEnv.Text = Ag2.ToString : f.TxtAgeSol.Text = "1"
                                             ' With Ag2 as sender and 1 as requester entered, the
                                             ' send menu is opened. The In4601d and In4601e
                                             ' handlers below carry out the send.
                                             f.MenuIn4601d.PerformClick()
                                             ' The sender filter is cleared and view 2 is chosen.
                                             ' The row is then found by document number; its
                                             ' BtnVer opens In4605a, where BtnConfirmar receives
                                             ' the goods.
                                             f.TxtAgeEnv.Text = "" : f.ComboQueVer.SelectedIndex = 2
                                             Dim r = f.DgInv45.Rows.Cast(Of DataGridViewRow).First(Function(x) CInt(x.Cells("I45Doc").Value) = Ide0 + 1)
                                             f.DgInv45.CurrentCell = r.Cells("BtnVer")
                                             Facturacion.Celda(f.DgInv45, f.DgInv45.Columns("BtnVer").Index, r.Index)
                                         Finally
                                             f.Close()
                                         End Try
                                     End Sub)
        Dialogos.AlAbrir(Of In4601a)(Sub(f)
                                         f.TxtAgeEnv.Text = Ag2.ToString : f.TxtTip.Text = "1" : f.TxtFab.Text = Fab : f.TxtCan.Text = "5"
                                         f.BtnAgregar.PerformClick() : f.BtnGrabar.PerformClick()
                                         f.Close()
                                     End Sub)
        Dialogos.AlAbrir(Of In4601d)(Sub(f)
                                         ' In4601d only needs BtnAdd; In4601e, which the send goes
                                         ' through, is answered below.
                                         f.BtnAdd.PerformClick()
                                         f.Close()
                                     End Sub)
        Dialogos.AlAbrir(Of In4601e)(Sub(f)
                                         ' The label is read before any click, so it must count
                                         ' just the one request saved in this test.
                                         Pendientes = f.Lbl45d.Text
                                         Try
                                             Dim r = f.DG45p.Rows.Cast(Of DataGridViewRow).First(Function(x) CInt(x.Cells("PI45Doc").Value) = Ide0 + 1)
                                             f.DG45p.CurrentCell = r.Cells("BtnAdd")
                                             Facturacion.Celda(f.DG45p, f.DG45p.Columns("BtnAdd").Index, r.Index)
                                             ' The definitive send happens here. Exi is read
                                             ' straight after it, so Enviado captures the stock
                                             ' before In4605a confirms the receipt.
                                             f.BtnDifinitivo.PerformClick()
                                             Enviado = Exi()
                                         Finally
                                             f.Close()
                                         End Try
                                     End Sub)
        Dialogos.AlAbrir(Of In4605a)(Sub(f)
                                         f.BtnConfirmar.PerformClick()
                                         f.Close()
                                     End Sub)
        Dim m As New MBtnProductos
        Facturacion.Clic(m.BtnPrdTrf)
        m.Close() : m.Dispose()
        Assert.Equal("Solicitudes Pendientes: 1 Documentos", Pendientes)
        ' This message follows the definitive send; only its fixed start is given to Dijo.
        Assert.True(Dialogos.Dijo("Ya puede imprimir la Guia de Carga "), String.Join(" | ", Dialogos.Mensajes))
        Assert.Equal(TrasEnvio, Enviado)
        ' After the receipt, the header's two status columns read D and C.
        Assert.Equal("D C", String.Join(" ", BaseDatos.Leer("SELECT I45STA, I45STY FROM INV45PED WHERE I45AGE = @p0 AND I45DOC = @p1", Ag2, Ide0 + 1).Rows(0).ItemArray))
        ' This is the final stock after the receipt. Compared with Enviado, the 5 units move from
        ' EX2 to EX1 only once.
        Assert.Equal(TrasRecibo, Exi())
    End Sub

    <Fact>
    Public Sub Solicitud_Quitada_De_La_Guia_Deja_La_Guia_Sin_Confirmar()
        Dim Ide0 = CInt(BaseDatos.Valor("SELECT I00IDE5 FROM INV00"))
        ' Vista holds two snapshots: the guide row count and whether BtnDifinitivo is visible,
        ' first after adding, then after removing.
        Dim Vista As String = ""
        Dialogos.AlAbrir(Of In4606a)(Sub(f)
                                         Try
                                             f.MenuIn4601a.PerformClick()
                                             f.TxtAgeEnv.Text = Ag2.ToString : f.TxtAgeSol.Text = "1"
                                             f.MenuIn4601d.PerformClick()
                                         Finally
                                             f.Close()
                                         End Try
                                     End Sub)
        Dialogos.AlAbrir(Of In4601a)(Sub(f)
                                         f.TxtAgeEnv.Text = Ag2.ToString : f.TxtTip.Text = "1" : f.TxtFab.Text = Fab : f.TxtCan.Text = "5"
                                         f.BtnAgregar.PerformClick() : f.BtnGrabar.PerformClick()
                                         f.Close()
                                     End Sub)
        Dialogos.AlAbrir(Of In4601d)(Sub(f)
                                         f.BtnAdd.PerformClick()
                                         f.Close()
                                     End Sub)
        Dialogos.AlAbrir(Of In4601e)(Sub(f)
                                         Try
                                             Dim r = f.DG45p.Rows.Cast(Of DataGridViewRow).First(Function(x) CInt(x.Cells("PI45Doc").Value) = Ide0 + 1)
                                             f.DG45p.CurrentCell = r.Cells("BtnAdd")
                                             Facturacion.Celda(f.DG45p, f.DG45p.Columns("BtnAdd").Index, r.Index)
                                             ' After the request is added, the guide holds one row
                                             ' and the definitive button shows.
                                             Vista = f.DG45i.RowCount & " " & f.BtnDifinitivo.Visible
                                             ' The row is searched again by document number after
                                             ' each click, rather than reusing r.
                                             r = f.DG45p.Rows.Cast(Of DataGridViewRow).First(Function(x) CInt(x.Cells("PI45Doc").Value) = Ide0 + 1)
                                             f.DG45p.CurrentCell = r.Cells("BtnEliP")
                                             Facturacion.Celda(f.DG45p, f.DG45p.Columns("BtnEliP").Index, r.Index)
                                             r = f.DG45p.Rows.Cast(Of DataGridViewRow).First(Function(x) CInt(x.Cells("PI45Doc").Value) = Ide0 + 1)
                                             ' After removal, the guide grid is empty and the
                                             ' button is hidden. The request's I45DocD reads 0, so
                                             ' Vista ends as "1 True | 0 False 0".
                                             Vista &= " | " & f.DG45i.RowCount & " " & f.BtnDifinitivo.Visible & " " & CType(r.DataBoundItem, DataRowView)("I45DocD").ToString
                                         Finally
                                             f.Close()
                                         End Try
                                     End Sub)
        Dim m As New MBtnProductos
        Facturacion.Clic(m.BtnPrdTrf)
        m.Close() : m.Dispose()
        Assert.Equal("1 True | 0 False 0", Vista)
    End Sub

    <Fact>
    Public Sub Movimiento_Cuya_Cabecera_No_Se_Graba_Queda_Pendiente()
        ' A pending movement of agency 97 with no number yet: its history header (INV31HED) is refused (Graba_Reg31 needs the number). No screen here leaves one.
        BaseDatos.Sql("INSERT INTO INV05TRN (I05TRN, I05NOM, I05LOK, I05NIV, I05ISG, I05TRX, I05IEX, I05IXX) VALUES (161, 'ENVIO', 'N', 9, '-', 162, 1, 2);" &
                      "INSERT INTO INV41HED (I41IDER, I41CIA, I41AGE, I41TRN, I41FEH, I41ST1, I41ST2) VALUES (970097, 1, @p1, '161', '2026-12-01', '0', '0');" &
                      "INSERT INTO INV42MOV (I42IDER, I42IDER1, I42CIA, I42AGE, I42TIP, I42COD, I42PRV, I42FAB, I42FEH, I42TRN, I42CAN, I42ST1, I42ST2) VALUES (970097, 1, 1, @p1, 1, @p0, 1, @p2, '2026-12-01', '161', -2, '1', '0')", Cod, Ag2, Fab)
        ' Only I41IdeR is set on the clInv41 passed in, so Pasa_41a31 must work from header 970097
        ' alone.
        Dim w31 As New clInv31
        w31.Pasa_41a31(New clInv41 With {.I41IdeR = 970097})
        ' The move must report an error. Its header status stays '0' and no INV32MOV rows are
        ' written for 970097, so the movement stays pending.
        Assert.True(w31.HayError)
        Assert.Equal("0", Trim(BaseDatos.Valor("SELECT I41ST1 FROM INV41HED WHERE I41IDER = 970097")))
        Assert.Equal(0L, CLng(BaseDatos.Valor("SELECT Count(*) FROM INV32MOV WHERE I32IDER = 970097")))
    End Sub

    ''' <summary>
    ''' This returns one "agency EX1 EX2" string per stock row of the product, joined with " | ",
    ''' for example "1 0 5 | 97 15 5". The ORDER BY keeps the string stable for the compares.
    ''' </summary>
    Private Function Exi() As String
        Return String.Join(" | ", BaseDatos.Leer("SELECT I22AGE, I22EX1, I22EX2 FROM INV22EXI WHERE I22COD = @p0 ORDER BY I22AGE", Cod).Rows.Cast(Of DataRow).Select(Function(x) String.Join(" ", x.ItemArray)))
    End Function
End Class
