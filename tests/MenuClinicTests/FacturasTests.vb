Imports MenuClinic

''' <summary>Invoices -> Work with Invoices -> New Invoices (In3301a): the customer, then the invoice of products (In3301b).</summary>
Public Class FacturasTests
    Implements IDisposable

    ''' <summary>
    ''' ZZFACTURA marks the customers made here. The three codes are products inserted by one test,
    ''' with Prd3 given only a factory row.
    ''' </summary>
    Const Ape As String = "ZZFACTURA", Prd1 As Integer = 970001, Prd2 As Integer = 970002, Prd3 As Integer = 970003

    ''' <summary>
    ''' Each test signs in, then clears anything a failed earlier run left under these codes.
    ''' </summary>
    Public Sub New()
        Clinica.Entrar()
        Borrar()
    End Sub

    ''' <summary>
    ''' Borrar runs first, while the ZZFACTURA people still exist for its joins; Limpiar then
    ''' disposes the windows and removes the shared test people.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Borrar()
        Clinica.Limpiar()
    End Sub

    Private Sub Borrar()
        ' Invoice lines, headers and Ges10 rows are found by joining Ges11 on the last name, so
        ' they go before Ges11. Prd3 is deleted only from INV21FAB, the one table that gets a row
        ' for it.
        BaseDatos.Sql("DELETE i FROM INV34m i JOIN Ges11 c ON c.G11Cod = i.I34Clt WHERE c.G11Ape = @p0; DELETE i FROM INV33h i JOIN Ges11 c ON c.G11Cod = i.I33Clt WHERE c.G11Ape = @p0;" &
                      "DELETE g FROM Ges10 g JOIN Ges11 c ON c.G11Cod = g.G10Cod WHERE c.G11Ape = @p0; DELETE FROM Ges11 WHERE G11Ape = @p0; DELETE FROM INV21FAB WHERE I21Cod IN (@p1, @p2, @p3);" &
                      "DELETE FROM INV20PRD WHERE I20Cod IN (@p1, @p2); DELETE FROM INV22EXI WHERE I22Cod IN (@p1, @p2); DELETE FROM INV52LPR WHERE I52Cod IN (@p1, @p2)", Ape, Prd1, Prd2, Prd3)
    End Sub

    ''' <summary>The next Work with Customers (Ge1001) adds person pNam ZZFACTURA in Ge1101a.</summary>
    Private Shared Sub ClienteNuevo(pNam As String)
        ' Only handlers are registered here. The person is added by whatever next opens Ge1001: a
        ' direct PrgCG1001 call in one test, In3301a's customer button in another.
        Dialogos.AlAbrir(Of Ge1001)(Sub(f)
                                        f.ComboTipoPersona.SelectedIndex = 1 : f.BtnNewCust.PerformClick() : f.Close()
                                    End Sub)
        Dialogos.AlAbrir(Of Ge1101a)(Sub(f)
                                         f.TxtG11Nam.Text = pNam : f.TxtG11Ape.Text = Ape : f.BtnIns11.PerformClick()
                                         ' A Ge1101a still visible after the insert means the save
                                         ' was refused. Its text is kept and the screen closed so
                                         ' the caller can return.
                                         If f.Visible Then Mensajes.Add("Ge1101a: " & f.TxtMsg.Text) : f.Close()
                                     End Sub)
    End Sub

    <Fact>
    Public Sub Cliente_Nuevo_Y_Directorio_Llevan_Al_Cliente_Elegido_Y_Luego_Al_Siguiente()
        ClienteNuevo("Ana")
        ' The name typed alone opens the customers directory, where the new customer is picked
        Dialogos.AlAbrir(Of Ge1106a)(Sub(f)
                                         ' The new customer is picked by its last name through the
                                         ' row's select button.
                                         Clinica.Clic(f.DgGes11, "BtnSel", f.DgGes11.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells("G11APE").Value).Trim = Ape).Index)
                                     End Sub)
        ' Two handlers are needed because the invoice button is pressed twice below, once per
        ' customer.
        For i = 1 To 2
            Dialogos.AlAbrir(Of In3301b)(Sub(f)
                                             Mensajes.Add("In3301b: " & f.TxtIde.Text) : f.Close()
                                         End Sub)
        Next
        Dialogos.AlAbrir(Of In3301a)(Sub(f)
                                         f.BtnCliente.PerformClick()
                                         f.TxtG11Nam.Text = "Ana" : f.BtnFactura.PerformClick()
                                         ' Then another customer by its code
                                         f.TxtG11Nam.Text = "" : f.TxtG11Cod.Text = Clinica.Cus : f.BtnFactura.PerformClick()
                                         f.Close()
                                     End Sub)
        Using f As New In3301a
            f.PrgIn3301a()
        End Using
        ' Each header is cut from "Cliente:" on. IndexOf gives -1 when the label is missing, and
        ' Substring then throws.
        Dim Vistos = Mensajes.Where(Function(m) m.StartsWith("In3301b")).Select(Function(m) m.Substring(m.IndexOf("Cliente:")).Trim).ToList()
        ' Order matters: first Ana, upper-cased with her last name, then the name and last name
        ' Entrar gives the test customer.
        Assert.Equal({"Cliente:    " & vbTab & "ANA " & Ape, "Cliente:    " & vbTab & "Cliente Prueba"}, Vistos)
    End Sub

    <Fact>
    Public Sub Factura_Nueva_Sin_Cliente_Dice_Que_No_Existe_Y_No_Abre_La_Factura()
        Dialogos.AlAbrir(Of In3301b)(Sub(f)
                                         Mensajes.Add("In3301b: " & f.TxtIde.Text) : f.Close()
                                     End Sub)
        ' Code and name left empty
        Dialogos.AlAbrir(Of In3301a)(Sub(f)
                                         ' Both boxes are empty when the invoice button is
                                         ' pressed.
                                         f.BtnFactura.PerformClick() : Mensajes.Add("In3301a: " & f.TxtMsg.Text) : f.Close()
                                     End Sub)
        Using f As New In3301a
            f.PrgIn3301a()
        End Using
        Assert.True(Dialogos.Dijo("In3301a: NO existe un CLIENTE con el codigo"), String.Join(vbLf, Mensajes))
        ' The In3301b handler would have added an entry, so none means the invoice screen never
        ' opened.
        Assert.False(Dialogos.Dijo("In3301b"), String.Join(vbLf, Mensajes))
    End Sub

    <Fact>
    Public Sub Factura_De_Productos_Graba_Las_Lineas_Y_Los_Totales()
        ClienteNuevo("Luis")
        ' Ge1001 is opened directly so ClienteNuevo's handlers add Luis before his code is read.
        Call New Ge1001().PrgCG1001()
        Dim Clt = CInt(BaseDatos.Valor("SELECT G11Cod FROM Ges11 WHERE G11Ape = @p0", Ape))
        ' Two MenuFact products of company 1 with stock in branch 1 and a list price (7 % tax, up to 10 % discount); a third with neither
        BaseDatos.Sql("INSERT INTO INV21FAB (I21CIA, I21TIP, I21COD, I21PRV, I21FAB, I21NAM, I21SOR) VALUES (1, 97, @p0, 1, 'ZZ1', 'ZZ CREMA', 0), (1, 97, @p1, 1, 'ZZ2', 'ZZ GEL', 0), (1, 97, @p2, 1, 'ZZ3', 'ZZ SIN LISTA', 0);" &
                      "INSERT INTO INV20PRD (I20CIA, I20TIP, I20COD, I20NAM) VALUES (1, 97, @p0, 'ZZ CREMA'), (1, 97, @p1, 'ZZ GEL');" &
                      "INSERT INTO INV22EXI (I22CIA, I22TIP, I22COD, I22PRV, I22AGE, I22EX1) VALUES (1, 97, @p0, 1, '1', 10), (1, 97, @p1, 1, '1', 5);" &
                      "INSERT INTO INV52LPR (I52CIA, I52NRO, I52TIP, I52COD, I52PRV, I52PVP, I52USD, I52IMP, I52DCP) VALUES (1, 1, 97, @p0, 1, 20, 20, 7, 10), (1, 1, 97, @p1, 1, 15.5, 15.5, 7, 10)", Prd1, Prd2, Prd3)
        ' Msg gets the screen's message after each line, in order, for the comparison below.
        Dim Msg As New List(Of String)
        Dialogos.AlAbrir(Of In3301b)(Sub(f)
                                         Dim Linea = Sub(pPrd As String, pCan As String, pDct As String)
                                                         f.TxtI34Prd.Text = pPrd : f.TxtI44Can.Text = pCan : f.TxtI44Dc2.Text = pDct
                                                         f.BtnContinuar.PerformClick() : Msg.Add(f.TxtMsg.Text.Trim)
                                                     End Sub
                                         Try
                                             ' Stock 10 covers 3, so the line is accepted with no
                                             ' message.
                                             Linea(Prd1, "3", "")
                                             ' Asking for 9 with stock 5 is refused with the stock
                                             ' message.
                                             Linea(Prd2, "9", "")
                                             ' Prd3 has a factory row but no product or list row.
                                             ' Msg gets an empty text, and the "No hay un
                                             ' Producto" box goes to Mensajes.
                                             Linea(Prd3, "1", "")
                                             ' The factory code ZZ2 is refused with the
                                             ' product-number message.
                                             Linea("ZZ2", "1", "")
                                             ' A quantity of x is refused with the quantity
                                             ' message.
                                             Linea(Prd2, "x", "")
                                             ' Prices typed with a comma (the list's own) and as a lone point, and a lone comma as discount, leave the list as it was
                                             f.TxtI44PVP.Text = "15,5" : Linea(Prd2, "2", "10")
                                             ' A second Prd2 line is refused because the product
                                             ' is already listed.
                                             Linea(Prd2, "1", "")
                                             ' The first line deleted from the grid, then its product again
                                             Clinica.Clic(f.DG44n, "BtnDelete", 0)
                                             ' The lone point and lone comma leave list price 20
                                             ' and no discount.
                                             f.TxtI44PVP.Text = "." : Linea(Prd1, "1", ",")
                                             Msg.Add(f.DG44n.RowCount & " " & f.TxtI43Net.Text)
                                             f.BtnFacturar.PerformClick()
                                         Finally
                                             If f.Visible Then f.Close()
                                         End Try
                                     End Sub)
        Dialogos.AlAbrir(Of In3301a)(Sub(f)
                                         f.TxtG11Cod.Text = Clt : f.BtnFactura.PerformClick() : f.Close()
                                     End Sub)
        Using f As New In3301a
            f.PrgIn3301a()
        End Using
        Assert.Equal({"", "La Cantidad Solicitada NO la tenemos en existencia en este momento." & vbCrLf & "Solo Tenemos: 5 Unidades", "", "Debe colocar el Número del PRODUCTO", "Debe colocar la cantidad.", "",
                      "Ese PRODUCTO ya esta en la Lista para ser FACTURADO", "", "2 51.25"}, Msg)
        ' Both boxes must have been seen: the missing product and the invoice sent after Facturar.
        Assert.True(Dialogos.Dijo("Su Factura ha sido enviada a RECOLECTA") And Dialogos.Dijo("No hay un Producto con ese Codigo"), String.Join(vbLf, Mensajes))
        Dim Ide = CInt(BaseDatos.Valor("SELECT I33Ide FROM INV33h WHERE I33Clt = @p0", Clt))
        ' Header trace: gross 31.00 + 20.00 = 51.00, discount -3.10, subtotal 47.90, tax 1.95 +
        ' 1.40 = 3.35, net 47.90 + 3.35 = 51.25.
        Assert.Equal($"1 1 201 {SaguComun.ClinDTMem.wg00.G00Hoy} 51.00 -3.10 47.90 3.35 51.25", Clinica.Fila("SELECT I33Cia, I33Age, I33Trn, I33Feh, I33Bru, I33Dct, I33Sub, I33Tax, I33Net FROM INV33h WHERE I33Ide = @p0", Ide))
        ' The due date is stored with the header: ClInv33a's own, the working date
        Assert.Equal(SaguComun.ClinDTMem.wg00.G00Hoy, Clinica.Fila("SELECT I33Vcm FROM INV33h WHERE I33Ide = @p0", Ide))
        Assert.Equal($"1 97 {Prd2} 2.00 15.50 31.00 -3.10 27.90 1.95 29.85 10.00 7.00 {Clt}|2 97 {Prd1} 1.00 20.00 20.00 0.00 20.00 1.40 21.40 0.00 7.00 {Clt}",
                     String.Join("|", BaseDatos.Leer("SELECT I34IDE34, I34Tip, I34Prd, I34Can, I34Pvp, I34Bru, I34Dct, I34Sub, I34Tax, I34Net, I34DctP, I34TaxP, I34Clt FROM INV34m WHERE I34IDE33 = @p0 ORDER BY I34IDE34", Ide).Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r.ItemArray))))
    End Sub
End Class
