Imports MenuClinic

''' <summary>Customers, receivables, invoices and parameters of the clinic, each through its own screen.</summary>
Public Class ClientesTests
    Implements IDisposable

    ''' <summary>
    ''' Last name given to every person this class creates through the screens. Borrar finds their
    ''' rows by it, which keeps them apart from the attendant and customer that Clinica.Entrar
    ''' inserts under the last name Prueba.
    ''' </summary>
    Const Ape As String = "ZZPRUEBA"

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts from a fresh session. It
    ''' also starts from tables cleared of the rows that a failed earlier run may have left behind.
    ''' </summary>
    Public Sub New()
        ' Entrar has to come first. It signs in, opens the connection, inserts the test attendant
        ' and customer, and loads ClinDTMem, which the screens and several assertions read.
        Clinica.Entrar()
        Borrar()
    End Sub

    ''' <summary>
    ''' Borrar runs before Limpiar, so the rows tied to ZZPRUEBA and to the test customer go first.
    ''' Limpiar then disposes the windows seen and removes the attendant and customer themselves.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Borrar()
        Clinica.Limpiar()
    End Sub

    Private Sub Borrar()
        ' Order matters here. Address, phone, e-mail and Ges10 rows are found by joining Ges11 on
        ' the last name, so they are deleted before the Ges11 rows. Clt11b is found through
        ' Clt11a, so it goes before Clt11a.
        BaseDatos.Sql("DELETE g FROM Ges12 g JOIN Ges11 c ON c.G11Cod = g.G12Cod WHERE c.G11Ape = @p0; DELETE g FROM Ges13 g JOIN Ges11 c ON c.G11Cod = g.G13Cod WHERE c.G11Ape = @p0;" &
                      "DELETE g FROM Ges14 g JOIN Ges11 c ON c.G11Cod = g.G14Cod WHERE c.G11Ape = @p0; DELETE g FROM Ges10 g JOIN Ges11 c ON c.G11Cod = g.G10Cod WHERE c.G11Ape = @p0;" &
                      "DELETE FROM Ges11 WHERE G11Ape = @p0; DELETE FROM Ges10 WHERE G10Cod = 0; DELETE FROM Ges10Soc WHERE G10sCod = @p1; DELETE FROM Ges18Hi1 WHERE G18H1Cus = @p1; DELETE FROM Ges18Hi2 WHERE G18H2Cus = @p1;" &
                      "DELETE FROM Ges18Hi3 WHERE G18H3Cus = @p1; DELETE FROM Ges18Th1 WHERE G181Ct1 = 97; DELETE FROM Ges18Th2 WHERE G181Ct1 = 97;" &
                      "DELETE FROM Clt11b WHERE C11Ide IN (SELECT C11Ide FROM Clt11a WHERE C11Clt = @p1); DELETE FROM Clt12a WHERE C12Clt = @p1; DELETE FROM Clt11a WHERE C11Clt = @p1;" &
                      "DELETE FROM Inv20p WHERE I20Nam LIKE 'ZZ%'; DELETE FROM INV34m WHERE I34Clt = @p1; DELETE FROM INV33h WHERE I33Clt = @p1; DELETE FROM INV05t WHERE I05Nom LIKE 'ZZ%'", Ape, Clinica.Cus)
    End Sub

    ''' <summary>Clicks column pCol of the first row whose pBus cell shows pValor, as a user's click does.</summary>
    Private Shared Sub Clic(pDg As DataGridView, pBus As String, pValor As String, pCol As String)
        ' Cell text is trimmed before comparing, so padded values still match. First throws when
        ' no row matches, so a missing row fails the test instead of clicking some other row.
        ' Clinica.Clic then makes the cell current and raises the grid's cell click.
        Clinica.Clic(pDg, pCol, pDg.Rows.Cast(Of DataGridViewRow).First(Function(x) CStr(x.Cells(pBus).Value).Trim = pValor).Index)
    End Sub

    ''' <summary>
    ''' The second address, with a comma and a semicolon, checks that such text reaches Ges12 whole
    ''' and only upper-cased.
    ''' </summary>
    <Theory>
    <InlineData("1 Main St")>
    <InlineData("1 Main St, Apt 2; Rear")>
    Public Sub Agregar_Cliente_Graba_Persona_Direccion_Telefono_Y_Clasificacion(pDir As String)
        ' Both handlers are set up before PrgCG1001 runs, since both screens open from within that
        ' call. Ge1001's new-customer button leads to Ge1101a, whose handler fills and saves the
        ' person.
        Dialogos.AlAbrir(Of Ge1001)(Sub(f)
                                        f.ComboTipoPersona.SelectedIndex = 1
                                        f.BtnNewCust.PerformClick()
                                        f.Close()
                                    End Sub)
        Dialogos.AlAbrir(Of Ge1101a)(Sub(f)
                                         f.TxtG11Nam.Text = "Ana" : f.TxtG11Ape.Text = Ape
                                         f.TxtG12Dir.Text = pDir : f.TxtG12Ciu.Text = "Miami" : f.TxtG12Edo.Text = "FL" : f.TxtG12Zip.Text = "33101"
                                         f.TxtG13Area.Text = "305" : f.TxtG13Numb.Text = "5551234"
                                         ' Country given: the default "+1" is misread by HsUtil's "+" join rewrite (see report)
                                         f.TxtG13Coun.Text = "1"
                                         ' E-mails left out: "RTrim(G14Mail) + RTrim(G14Doma)" reads as a number on MariaDB (see report)
                                         f.BtnIns11.PerformClick()
                                         ' A Ge1101a still visible after the insert means the save
                                         ' was refused. Its message is kept for the assertion
                                         ' below, and the screen is closed so that PrgCG1001 can
                                         ' return.
                                         If f.Visible Then Mensajes.Add("Ge1101a: " & f.TxtMsg.Text) : f.Close()
                                     End Sub)
        Using f As New Ge1001
            f.PrgCG1001()
        End Using
        ' Mensajes stays empty only when the save went through; otherwise the refusal text is
        ' printed as the failure message.
        Assert.True(Mensajes.Count = 0, String.Join(vbLf, Mensajes))
        ' The new code is found by the unique last name. CInt throws on the DBNull returned when
        ' no person was saved.
        Dim Cod = CInt(BaseDatos.Valor("SELECT G11Cod FROM Ges11 WHERE G11Ape = @p0", Ape))
        ' The Ges00 counter row (G00Clave '1') must now hold that same code, which shows the new
        ' code was taken from it.
        Assert.Equal(Cod, CInt(BaseDatos.Valor("SELECT G00Clt FROM Ges00 WHERE G00Clave = '1'")))
        Assert.Equal("ANA 0", Clinica.Fila("SELECT G11Nam, G11Tip FROM Ges11 WHERE G11Cod = @p0", Cod))
        ' Fila trims each column and joins them with spaces. For the first case it expects "H 1
        ' MAIN ST MIAMI FL 33101 USA": the address upper-cased, and USA as the country although
        ' none was typed.
        Assert.Equal("H " & pDir.ToUpper & " MIAMI FL 33101 USA", Clinica.Fila("SELECT G12Que, G12Dir, G12Ciu, G12Edo, G12Zip, G12Pais FROM Ges12 WHERE G12Cod = @p0", Cod))
        Assert.Equal("A 1 305 5551234", Clinica.Fila("SELECT G13Que, G13Coun, G13Area, G13Numb FROM Ges13 WHERE G13Cod = @p0", Cod))
        ' The Ges10 row gets company 1, G10Que 1 and situation A, the same values Entrar gives the
        ' test customer.
        Assert.Equal("1 1 A", Clinica.Fila("SELECT G10Cia, G10Que, G10Sit FROM Ges10 WHERE G10Cod = @p0", Cod))
    End Sub

    <Fact>
    Public Sub Directorio_De_Clientes_Lista_Al_Cliente_Con_Su_Nombre()
        ' The directory is dumped into Mensajes: its total first, then each row as its trimmed
        ' cells joined by "|". A cell holding Nothing becomes an empty text.
        Dialogos.AlAbrir(Of Ge1106a)(Sub(f)
                                         Mensajes.Add("Filas: " & f.TxtTotClt.Text)
                                         For Each r As DataGridViewRow In f.DgGes11.Rows
                                             Mensajes.Add(String.Join("|", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) If(c.Value, "").ToString.Trim)))
                                         Next
                                         f.Close()
                                     End Sub)
        Using f As New Ge1106a
            f.PrgGe1106a(82, "", "")
        End Using
        ' Some row must hold the test customer's code followed by the separator, and Entrar's name
        ' Cliente must appear too. On failure the whole dump is printed.
        Assert.True(Dialogos.Dijo(Clinica.Cus & "|"), String.Join(vbLf, Mensajes))
        Assert.True(Dialogos.Dijo("Cliente"), String.Join(vbLf, Mensajes))
    End Sub

    <Fact>
    Public Sub Trabajar_Con_Clientes_Busca_Por_Nombre_Despues_De_Buscar_Por_Codigo()
        ' Filled inside the handler and read only after PrgCG1001 has returned.
        Dim Filas As New List(Of String)
        Dialogos.AlAbrir(Of Ge1001)(Sub(f)
                                        ' Teclear sends each character as a key message, so the
                                        ' screen's key handlers react as they would to a user's
                                        ' typing.
                                        Clinica.Teclear(f.TxtCod, CStr(Clinica.Cus)) : f.BtnEnter.PerformClick()
                                        ' Typing a name empties the code box, so the name is the filter
                                        Clinica.Teclear(f.TxtNam, "Terapeuta") : f.BtnEnter.PerformClick()
                                        ' The code column of every row listed after the name
                                        ' search, trimmed.
                                        Filas = f.DGGes11.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("G11Cod").Value).Trim).ToList()
                                        f.Close()
                                    End Sub)
        Using f As New Ge1001
            f.PrgCG1001()
        End Using
        ' Entrar names the attendant Terapeuta, so a search by that name must list code 9701. A
        ' list still filtered by the customer's code would not contain it.
        Assert.Contains(CStr(Clinica.Att), Filas)
    End Sub

    <Fact>
    Public Sub Relaciones_Agrega_El_Codigo_Tecleado_Despues_De_Validar_Otro()
        Dialogos.AlAbrir(Of Ge1002a)(Sub(f)
                                         ' Customer 1 of the seed is validated first, so the add
                                         ' below happens from the state a successful validation
                                         ' leaves.
                                         Clinica.Teclear(f.TxtG10sSoc, "1") : f.BtnValidar.PerformClick()
                                         ' The name of customer 1 is shown; the box is emptied and another code typed
                                         f.TxtG10sSoc.Text = ""
                                         Clinica.Teclear(f.TxtG10sSoc, CStr(Clinica.Att))
                                         f.BtnNewSoc.PerformClick()
                                         f.Close()
                                     End Sub)
        Using f As New Ge1002a
            ' The relations belong to the test customer; Borrar's Ges10Soc delete clears them
            ' before the next test.
            f.PrgGe1002a(Clinica.Cus)
        End Using
        ' Fila reads the first row only and throws when there is none. The stored code must be the
        ' attendant's, not the 1 validated earlier.
        Assert.Equal(CStr(Clinica.Att), Clinica.Fila("SELECT G10sSoc FROM Ges10Soc WHERE G10sCod = @p0", Clinica.Cus))
    End Sub

    <Fact>
    Public Sub Titulos_De_Terapias_Y_Evaluacion_Inicial_Con_Objetivos()
        ' Title 1 and under it title 2, added from the therapies titles screen
        Dialogos.AlAbrir(Of Ge1801)(Sub(f)
                                        ' Code 97 alone, refreshed, then Add: the first Ge1801a
                                        ' handler below serves this add and saves the first-level
                                        ' text.
                                        f.TxtCt1.Text = "97" : f.BtnRefresh.PerformClick() : f.BtnAdd.PerformClick()
                                        ' With second code 1 as well, Add creates title 97-1 under
                                        ' it, and the second Ge1801a handler fills its
                                        ' second-level text.
                                        f.TxtCt1.Text = "97" : f.BtnRefresh.PerformClick() : f.TxtCt2.Text = "1" : f.BtnRefresh.PerformClick() : f.BtnAdd.PerformClick()
                                        f.Close()
                                    End Sub)
        Dialogos.AlAbrir(Of Ge1801a)(Sub(f)
            f.TxtG181Tex1.Text = "Motor" : f.BtnAddMod.PerformClick()
        End Sub)
        Dialogos.AlAbrir(Of Ge1801a)(Sub(f)
            f.TxtG181Tex2.Text = "Fine motor" : f.BtnAddMod.PerformClick()
        End Sub)
        Using f As New Ge1801
            f.CliGe1801()
        End Using
        ' Ordered by G181Ct2. The first-level text is stored upper-cased as MOTOR with second code
        ' 0, while the second-level text keeps its case.
        Assert.Equal("97 0 MOTOR 97 1 Fine motor", String.Join(" ", BaseDatos.Leer("SELECT G181Ct1, G181Ct2, G181Tex FROM Ges18Th1 WHERE G181Ct1 = 97 ORDER BY G181Ct2").Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r.ItemArray))))

        ' The evaluation of the customer (born before the working date), then its goal under title 97-1
        BaseDatos.Sql("UPDATE Ges11 SET G11Nac = '2015-05-01' WHERE G11Cod = @p0", Clinica.Cus)
        ' One press saves both short texts of the evaluation and the session notes.
        Dialogos.AlAbrir(Of Ge1821a)(Sub(f)
                                         f.TxtG18H1TexA.Text = "Delay" : f.TxtG18H1TexB.Text = "F80" : f.TxtG18H2Tex.Text = "First session notes"
                                         f.BtnAddMod.PerformClick()
                                     End Sub)
        Using f As New Ge1821a
            f.CliGe1821a(Clinica.Cus)
        End Using
        ' The two short texts land in Ges18Hi1 and the notes in Ges18Hi2, both keyed on the test
        ' customer.
        Assert.Equal("Delay F80", Clinica.Fila("SELECT G18H1TexA, G18H1TexB FROM Ges18Hi1 WHERE G18H1Cus = @p0", Clinica.Cus))
        Assert.Equal("First session notes", Clinica.Fila("SELECT G18H2TexA FROM Ges18Hi2 WHERE G18H2Cus = @p0", Clinica.Cus))

        ' Ge1821b's Add leads to the title picker Ge1806a. There the list is filtered on 97-1, and
        ' the row with second code 1 is chosen through its select button.
        Dialogos.AlAbrir(Of Ge1821b)(Sub(f)
            f.BtnAdd.PerformClick() : f.Close()
        End Sub)
        Dialogos.AlAbrir(Of Ge1806a)(Sub(f)
                                         f.TxtCt1.Text = "97" : f.TxtCt2.Text = "1" : f.BtnRefresh.PerformClick()
                                         Clic(f.DgGes18, "G181Ct2", "1", "BtnSel")
                                     End Sub)
        Using f As New Ge1821b
            f.CliGe1821b_Add_Mod(Clinica.Cus)
        End Using
        ' The goal is stored under codes 97 and 1 with a third code of 0, and it takes the text of
        ' the chosen second-level title.
        Assert.Equal("97 1 0 Fine motor", Clinica.Fila("SELECT G18H3Ct1, G18H3Ct2, G18H3Ct3, G18H3Tex FROM Ges18Hi3 WHERE G18H3Cus = @p0", Clinica.Cus))
    End Sub
    <Fact>
    Public Sub Titulos_De_Terapias_Dan_La_Lista_De_Autocompletar()
        ' Only a first-level title is needed for the list.
        Dialogos.AlAbrir(Of Ge1801)(Sub(f)
                                        f.TxtCt1.Text = "97" : f.BtnRefresh.PerformClick() : f.BtnAdd.PerformClick()
                                        f.Close()
                                    End Sub)
        Dialogos.AlAbrir(Of Ge1801a)(Sub(f)
            f.TxtG181Tex1.Text = "Motor" : f.BtnAddMod.PerformClick()
        End Sub)
        Using f As New Ge1801
            f.CliGe1801()
        End Using
        ' The titles as their usual reader loads them, then the list built from them
        Dim wg18 As New ClGes18Th1
        ' The titles are read back from the table before the list is built, so the list reflects
        ' what the screen saved.
        wg18.LeeRegxCt1()
        wg18.Crea_Cta_AutoCompletar()
        ' An entry is the first code, a colon and the upper-cased text. Cast(Of String) throws if
        ' CtaAC holds anything else.
        Assert.Contains("97: MOTOR", wg18.CtaAC.Cast(Of String))
    End Sub

    ''' <summary>An invoice of pNet to the test customer through Receivables: Add New Document; returns its id.</summary>
    Private Function Documento(pNet As String) As Integer
        ' RadioB2 and then New lead to Cc1101b, the screen that enters the document.
        Dialogos.AlAbrir(Of Cc1101a)(Sub(f)
                                         f.RadioB2.PerformClick() : f.BtnNew.PerformClick() : f.Close()
                                     End Sub)
        Dialogos.AlAbrir(Of Cc1101b)(Sub(f)
                                         f.TxtC11Clt.Text = Clinica.Cus : f.TxtC11Bru.Text = pNet : f.TxtC11Tex.Text = "Sesiones de marzo"
                                         f.BtnGrabar.PerformClick()
                                         ' The screen's message is always added, so every test
                                         ' that calls Documento carries one entry in Mensajes.
                                         Mensajes.Add("Cc1101b: " & f.TxtMsg.Text) : f.Close()
                                     End Sub)
        Using f As New Cc1101a
            f.PrgCc1101a()
        End Using
        ' Borrar and Limpiar clear the test customer's documents before each test, so the highest
        ' id is the document just saved.
        Return CInt(BaseDatos.Valor("SELECT Max(C11Ide) FROM Clt11a WHERE C11Clt = @p0", Clinica.Cus))
    End Function

    <Fact>
    Public Sub Nuevo_Documento_Graba_La_Factura_Con_Su_Numero_Y_Su_Nota()
        ' The counter is read before the save. The new id must be its next value, which shows the
        ' id comes from G00Cxc.
        Dim Cxc0 = CInt(BaseDatos.Valor("SELECT G00Cxc FROM Ges00 WHERE G00Clave = '1'"))
        Dim Ide = Documento("150")
        Assert.True(Dialogos.Dijo("Cc1101b: Saved. I.D.: " & Ide), String.Join(vbLf, Mensajes))
        Assert.Equal(Cxc0 + 1, Ide)
        ' With no payment yet, the balance equals the net: 150.00 in both.
        Assert.Equal(Clinica.Cus & " 201 150.00 150.00", Clinica.Fila("SELECT C11Cus, C11Trn, C11Net, C11Sal FROM Clt11a WHERE C11Ide = @p0", Ide))
        ' Contains is used, so the stored note may hold more than the typed text.
        Assert.Contains("Sesiones de marzo", CStr(BaseDatos.Valor("SELECT C11Tex FROM Clt11b WHERE C11Ide = @p0", Ide)))
    End Sub

    <Fact>
    Public Sub Registro_De_Cobranza_Graba_El_Cobro_Y_Baja_El_Saldo_Del_Documento()
        Dim Ide = Documento("150")
        ' Cobranza -> Registro de Cobranza: the payer, then the payment against the document
        Dialogos.AlAbrir(Of Cc1201a)(Sub(f)
                                         ' The payer is refreshed by code; Cc1201b's handler then
                                         ' enters the payment.
                                         f.TxtCodClt.Text = Clinica.Cus : f.BtnRefresh.PerformClick() : f.Close()
                                     End Sub)
        Dialogos.AlAbrir(Of Cc1201b)(Sub(f)
                                         ' A payment of 40 with transaction 601 against the
                                         ' document made by Documento.
                                         f.TxtC12Id11.Text = Ide : f.TxtC12Mon1.Text = "40" : f.TxtC12Trn1.Text = "601"
                                         f.BtnGrabar.PerformClick() : f.Close()
                                     End Sub)
        Using f As New Cc1201a
            f.PrgCc1201a()
        End Using
        ' The payment row keeps the document id and stores the amount as negative, -40.00.
        Assert.Equal(Ide & " 601 -40.00", Clinica.Fila("SELECT C12Id11, C12Trn, C12Mon FROM Clt12a WHERE C12Clt = @p0", Clinica.Cus))
        ' ClClt11a.ActualizarPagosEnClt11a: the payment lowers the document's balance and dates its last payment
        Assert.Equal("150.00 -40.00 110.00 " & SaguComun.ClinDTMem.wg00.G00Hoy, Clinica.Fila("SELECT C11Net, C11Mov, C11Sal, C11UPag FROM Clt11a WHERE C11Ide = @p0", Ide))
        ' The single message is Documento's; the payment screens must add none.
        Assert.True(Mensajes.Count = 1, String.Join(vbLf, Mensajes))
    End Sub

    <Fact>
    Public Sub Registro_De_Cobranza_Abre_El_Dia_Del_Cierre_De_Mes()
        ' The month was closed today, so the current month starts tomorrow: only today can be chosen
        Dim Hoy = SaguComun.ClinDTMem.wg00.G00Hoy
        ' Only the in-memory parameter is changed. Entrar builds a new ClinDTMem for the next
        ' test, and no table row is touched.
        SaguComun.ClinDTMem.wg01.G01FinMes = Hoy
        Dialogos.AlAbrir(Of Cc1201a)(Sub(f)
                                         ' The picker's limits are written as yyyy-MM-dd so they
                                         ' can be compared with the working date's text.
                                         Mensajes.Add("Cc1201a: " & f.DtpC12Feh.MinDate.ToString("yyyy-MM-dd") & " " & f.DtpC12Feh.MaxDate.ToString("yyyy-MM-dd")) : f.Close()
                                     End Sub)
        Using f As New Cc1201a
            f.PrgCc1201a()
        End Using
        ' With the month closed on Hoy, MinDate and MaxDate must both equal Hoy, leaving exactly
        ' one day to choose.
        Assert.True(Dialogos.Dijo("Cc1201a: " & Hoy & " " & Hoy), String.Join(vbLf, Mensajes))
    End Sub

    ''' <summary>Opens a screen through its entry and closes it once shown.</summary>
    Private Shared Sub Ver(Of T As Form)(pForm As T, pAbrir As Action(Of T))
        ' The closer is registered before the entry is called, so the entry returns once the
        ' screen has shown. The form is then disposed.
        Dialogos.AlAbrir(Of T)(Sub(x) x.Close())
        pAbrir(pForm) : pForm.Dispose()
    End Sub

    <Fact>
    Public Sub Consultas_De_Cuentas_Por_Cobrar_Abren_Con_Los_Documentos_Sin_Errores()
        ' One document gives the receivables screens a row to load rather than an empty list.
        Documento("150")
        Ver(New Cc1106a, Sub(f) f.PrgCc1106a())
        Ver(New Cc1106b, Sub(f) f.PrgCc1106b())
        Ver(New Cc1106c, Sub(f) f.PrgCc1106c())
        Ver(New Cc1107a, Sub(f) f.PrgCc1107a())
        ' The range 2000-01-01 to 2099-12-31 takes in the working date, so the document falls
        ' inside it.
        Ver(New Cc1112a, Sub(f) f.PrgCc1112a_Clt(Clinica.Cus, Clinica.Cus, "2000-01-01", "2099-12-31"))
        Ver(New Cc1112c, Sub(f) f.PrgCc1112c_Clt(Clinica.Cus, Clinica.Cus, "2000-01-01", "2099-12-31"))
        Ver(New Cc1206a, Sub(f) f.PrgCc1206a())
        Ver(New Cc1208a, Sub(f) f.PrgCc1208a_Ver("2000-01-01", "2099-12-31", Clinica.Cus))
        ' Only Documento's entry is allowed; none of the eight screens may add a message while
        ' opening.
        Assert.True(Mensajes.Count = 1, String.Join(vbLf, Mensajes))
    End Sub

    <Fact>
    Public Sub Facturas_Productos_Y_Parametros_Abren_Sin_Errores()
        Ver(New In3301a, Sub(f) f.PrgIn3301a())
        Ver(New In2001a, Sub(f) f.PrgIn2001a())
        Ver(New In0501a, Sub(f) f.PrgIn0501a())
        Ver(New In0506a, Sub(f) f.PrgIN0506a(0))
        Ver(New Ge0301D, Sub(f) f.Ge0301Dept())
        Ver(New Ge1806a, Sub(f) f.CliGe1806a(1, 0, 0))
        Ver(New MenuSegu.Pa0406a, Sub(f) f.SegPa0406a(Nothing))
        Ver(New MenuSegu.Pa0101a, Sub(f) f.SeguPa0101a())
        ' None of these screens may leave a message while opening.
        Assert.True(Mensajes.Count = 0, String.Join(vbLf, Mensajes))
    End Sub
    <Fact>
    Public Sub Nueva_Factura_Lleva_Cliente_Y_Transaccion_A_La_Pantalla_De_Facturacion()
        Dialogos.AlAbrir(Of In3301a)(Sub(f)
                                         ' The test customer's code and then the invoice button
                                         ' lead to In3301b.
                                         f.TxtG11Cod.Text = Clinica.Cus : f.BtnFactura.PerformClick() : f.Close()
                                     End Sub)
        Dialogos.AlAbrir(Of In3301b)(Sub(f)
                                         ' TxtIde holds the header text that both assertions
                                         ' search.
                                         Mensajes.Add("In3301b: " & f.TxtIde.Text) : f.Close()
                                     End Sub)
        Using f As New In3301a
            f.PrgIn3301a()
        End Using
        Assert.True(Dialogos.Dijo("201-Factura"), String.Join(vbLf, Mensajes))
        ' The header shows Entrar's name and last name after the label, a run of spaces and a tab.
        Assert.True(Dialogos.Dijo("Cliente:    	" & "Cliente Prueba"), String.Join(vbLf, Mensajes))
    End Sub
    <Fact>
    Public Sub Estado_De_Cuenta_Por_Facturas_Se_Imprime_En_Pantalla()
        Documento("150")
        Dialogos.AlAbrir(Of Cc1112a)(Sub(f)
                                         ' The grid must hold the one document made by Documento
                                         ' before printing starts.
                                         Mensajes.Add("Cc1112a: " & f.DgC11a.Rows.Count) : f.BtnPrint.PerformClick() : f.Close()
                                     End Sub)
        ' Controls.Find also searches nested controls. Indexing throws when no BtnAceptar exists,
        ' which fails the test.
        Dialogos.AlAbrir(Of HsUtil.OpcionesImpresion)(Sub(f) CType(f.Controls.Find("BtnAceptar", True)(0), Button).PerformClick())
        ' Reaching the on-screen preview is recorded as Vista.
        Dialogos.AlAbrir(Of HsUtil.ImpresionPantalla)(Sub(f)
                                                          Mensajes.Add("Vista") : f.Close()
                                                      End Sub)
        Using f As New Cc1112a
            f.PrgCc1112a_Clt(Clinica.Cus, Clinica.Cus, "2000-01-01", "2099-12-31")
        End Using
        Assert.True(Dialogos.Dijo("Cc1112a: 1") AndAlso Dialogos.Dijo("Vista"), String.Join(vbLf, Mensajes))
    End Sub
    <Fact>
    Public Sub Productos_Y_Servicios_Agrega_Con_El_Numero_De_Ges00_Y_Pide_Descripcion_Y_Precio()
        ' Read before adding, so the new product must take the next number after it.
        Dim Prd0 = CInt(BaseDatos.Valor("SELECT G00Prd FROM Ges00 WHERE G00Clave = '1'"))
        Dialogos.AlAbrir(Of In2001a)(Sub(f)
                                         ' Three adds open In2001b three times. The three handlers
                                         ' below serve them in order: no price, a lone point, then
                                         ' a typed price.
                                         f.BtnAdd.PerformClick() : f.BtnAdd.PerformClick() : f.BtnAdd.PerformClick() : f.Close()
                                     End Sub)
        Dialogos.AlAbrir(Of In2001b)(Sub(f)
                                         ' With no price the save is refused and the screen's
                                         ' message is recorded.
                                         f.TxtI20Nam.Text = "ZZ Terapia" : f.BtnMod.PerformClick()
                                         Mensajes.Add("Sin precio: " & f.TxtMsg.Text) : f.Close()
                                     End Sub)
        Dialogos.AlAbrir(Of In2001b)(Sub(f)
                                         Try
                                             ' Finally closes the screen even when a step throws.
                                             f.TxtI20Nam.Text = "ZZ Terapia" : Clinica.Teclear(f.TxtI20Pvp, ".") : f.BtnMod.PerformClick()
                                             Mensajes.Add("Solo punto: " & f.TxtMsg.Text)
                                         Finally
                                             f.Close()
                                         End Try
                                     End Sub)
        Dialogos.AlAbrir(Of In2001b)(Sub(f)
                                         ' The price typed key by key: digits and the decimal point stay, a letter is dropped
                                         f.TxtI20Nam.Text = "ZZ Terapia" : Clinica.Teclear(f.TxtI20Pvp, "8x0.5") : f.BtnMod.PerformClick()
                                         ' Worked case: "8x0.5" keeps 80.5, saved as 80.50. A
                                         ' still-visible screen means the save was refused, so its
                                         ' text is recorded.
                                         If f.Visible Then Mensajes.Add("In2001b: " & f.TxtI20Pvp.Text & " " & f.TxtMsg.Text) : f.Close()
                                     End Sub)
        Using f As New In2001a
            f.PrgIn2001a()
        End Using
        Assert.True(Dialogos.Dijo("Sin precio: Insert Product Price per Unit"), String.Join(vbLf, Mensajes))
        Assert.True(Dialogos.Dijo("Solo punto: Insert a valid Product Price per Unit"), String.Join(vbLf, Mensajes))
        ' The product takes Prd0 + 1, an upper-cased name, class P and price 80.50.
        Assert.Equal(Prd0 + 1 & " ZZ TERAPIA P 80.50", Clinica.Fila("SELECT I20Prd, I20Nam, I20Cla, I20PvP FROM Inv20p WHERE I20Nam LIKE 'ZZ%'"))
    End Sub
    <Fact>
    Public Sub Transaccion_De_Cuentas_Por_Cobrar_Se_Agrega_Con_Familia_Y_Codigo()
        Dialogos.AlAbrir(Of In0501a)(Sub(f)
                                         ' 97 typed, then Seguir leads to In0501b.
                                         f.TxtTrn2.Text = "97" : f.BtnSeguir.PerformClick() : f.Close()
                                     End Sub)
        Dialogos.AlAbrir(Of In0501b)(Sub(f)
                                         ' A payment lowers the debt; a "+" sign is misread by HsUtil's "+" join rewrite (see report)
                                         f.BoxI05Sig.SelectedIndex = 1
                                         f.TxtI05NOM.Text = "ZZ Cripto" : f.BtnModificar.PerformClick()
                                     End Sub)
        Using f As New In0501a
            f.PrgIn0501a()
        End Using
        ' The new row is found by I05Trn 697. It must hold the name upper-cased, I05Doc 6 and the
        ' minus sign picked.
        Assert.Equal("ZZ CRIPTO 6 -", Clinica.Fila("SELECT I05Nom, I05Doc, I05Sig FROM INV05t WHERE I05Trn = 697"))
    End Sub
End Class
