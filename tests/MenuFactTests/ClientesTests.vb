Imports MenuFact

''' <summary>Customers and receivables: the balances per customer (CC1106a) from the customers menu.</summary>
Public Class ClientesTests
    Implements IDisposable
    ''' <summary>
    ''' This is the customer code the tests use. Limpiar removes every row tied to it, plus the
    ''' extra codes the tests add.
    ''' </summary>
    Const Clt As Integer = 9700004

    Public Sub New()
        Facturacion.Entrar()
        ' Limpiar also runs before the seed, so a run that stopped halfway does not break the
        ' inserts.
        Limpiar()
        ' Seeds three receivables for the customer with balances 150, 50 and 0. Two are open and
        ' the open total is 200; the other-currency balances are 3 and 1.
        BaseDatos.Sql("INSERT INTO CLT01 (C01COD, C01NAM, C01NAML, C01SIT) VALUES (@p0, 'CLIENTE SALDO', 'CLIENTE SALDO', 'A');" &
                      "INSERT INTO CLT11 (C11CIA, C11AGE, C11CLT, C11COD, C11TRN, C11QUE, C11FAC, C11SAL, C11SALD) VALUES " &
                      "(1, 1, @p0, @p0, 101, 1, 501, 150, 3), (1, 1, @p0, @p0, 101, 1, 502, 50, 1), (1, 1, @p0, @p0, 101, 1, 503, 0, 0)", Clt)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Limpiar()
    End Sub

    Private Sub Limpiar()
        ' Also deletes every customer whose C01RF2 is 97000099, the value the new-customer and
        ' duplicate tests use. The new customer's code comes from a counter, so it is not known
        ' here.
        BaseDatos.Sql("DELETE FROM CLT11 WHERE C11CLT = @p0; DELETE FROM CLT12 WHERE C12CLT = @p0; DELETE FROM CLT14 WHERE C14CLT = @p0; DELETE FROM CLT01 WHERE C01COD = @p0 OR C01RF2 = 97000099;" &
                      "DELETE FROM CLT15 WHERE C15COD = @p0; DELETE FROM INV05TRN WHERE I05TRN IN (451, 352, 353, 354); DELETE FROM VEN01 WHERE V01COD = 97; DELETE FROM INV34MOV WHERE I34CLT = @p0; DELETE FROM INV33HED WHERE I33CLT = @p0;" &
                      "DELETE FROM CLT05 WHERE C05COD = @p0; DELETE FROM VEN04 WHERE V04CIA = 1 AND V04ZON = 97;" &
                      "DELETE FROM CLT04 WHERE C04COD = @p0; DELETE FROM NU53EDO WHERE U53EDO = 97; DELETE FROM NU54POB WHERE U54EDO = 97", Clt)
    End Sub

    <Fact>
    Public Sub Tipo_De_Cliente_Se_Graba_Al_Incorporar_Y_Al_Modificar()
        ' Seeds state 97 and its town 1, which the address fields refer to.
        BaseDatos.Sql("INSERT INTO NU53EDO VALUES (97, 'ESTADO PRUEBA', 1); INSERT INTO NU54POB VALUES (97, 1, 'CIUDAD PRUEBA')")
        ' No CLT04 row exists at the start, so the first pass, with type 3, incorporates it and
        ' the second, with type 5, modifies it. Each pass checks that the stored type equals the
        ' one typed.
        For Each t In {"3", "5"}
            Dialogos.AlAbrir(Of CC0401a)(Sub(f)
                                             f.TxtC04Di1.Text = "CALLE UNO" : f.TxtC04EDO.Text = "97" : f.TxtC04POB.Text = "1" : f.TxtC04Tip.Text = t
                                             f.BtnGrabar.PerformClick()
                                         End Sub)
            ' The customer record is read from CLT01 and handed to CC0401a, which edits its CLT04
            ' data.
            Dim w As New clClt01 With {.C01Cod = Clt}
            w.LeeReg()
            Call New CC0401a().Prg_CC0401a(w)
            Assert.Equal(t, BaseDatos.Valor("SELECT C04TIP FROM CLT04 WHERE C04CIA = 1 AND C04COD = @p0", Clt).ToString)
        Next
        ' The modify message is checked after the loop, trailing space included.
        Assert.True(Dialogos.Dijo("CC0401a: Registro Modificado Correctamente "))
    End Sub

    <Fact>
    Public Sub Variacion_De_La_Lista_De_Precio_Se_Graba()
        BaseDatos.Sql("INSERT INTO NU53EDO VALUES (97, 'ESTADO PRUEBA', 1); INSERT INTO NU54POB VALUES (97, 1, 'CIUDAD PRUEBA')")
        Dialogos.AlAbrir(Of CC0401a)(Sub(f)
                                         f.TxtC04Di1.Text = "CALLE UNO" : f.TxtC04EDO.Text = "97" : f.TxtC04POB.Text = "1" : f.TxtC04LprD.Text = "2"
                                         f.BtnGrabar.PerformClick()
                                     End Sub)
        Dim w As New clClt01 With {.C01Cod = Clt}
        w.LeeReg()
        Call New CC0401a().Prg_CC0401a(w)
        ' The price-list variation typed as 2 is stored in C04LPRD.
        Assert.Equal("2", BaseDatos.Valor("SELECT C04LPRD FROM CLT04 WHERE C04CIA = 1 AND C04COD = @p0", Clt).ToString)
    End Sub

    <Fact>
    Public Sub Busqueda_Por_Nombre_Lista_Los_Clientes_Que_Coinciden()
        Dim Lista As String = ""
        Dialogos.AlAbrir(Of CC0106b)(Sub(f)
                                         Try
                                             ' Lower-case search text still finds the upper-case
                                             ' name. Any exception inside the handler becomes text
                                             ' in Lista, so the comparison below shows it instead
                                             ' of losing it inside the dialog.
                                             f.txtNAM.Text = "cliente saldo" : f.CMDBuscar.PerformClick()
                                             Lista = f.TxtTotClt.Text & " " & String.Join(",", f.DgClt01.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("C01COD").Value))
                                         Catch ex As Exception
                                             Lista = ex.ToString
                                         End Try
                                         ' The handler closes its form with Facturacion.Cerrar so
                                         ' control returns to the menu click.
                                         Facturacion.Cerrar(f)
                                     End Sub)
        Dim m As New MBtnClientes
        Facturacion.Clic(m.BtnP_CC0106)
        ' After a screen opened from a menu, the menu is closed and disposed and then
        ' Facturacion.Liberar runs.
        m.Close() : m.Dispose() : Facturacion.Liberar()
        Assert.Equal("Clientes: 1 " & Clt, Lista)
    End Sub

    <Fact>
    Public Sub Ver_Cliente_Muestra_Sus_Zonas_De_Venta()
        ' Links the customer to sales zone 97 and names the zone, so the view lists exactly
        ' "97:ZONA PRUEBA".
        BaseDatos.Sql("INSERT INTO CLT05 (C05CIA, C05COD, C05TIP, C05ZVT) VALUES (1, @p0, 1, 97); INSERT INTO VEN04 (V04CIA, V04ZON, V04NAM) VALUES (1, 97, 'ZONA PRUEBA')", Clt)
        Dim Zona As String = ""
        Dialogos.AlAbrir(Of CC0106b)(Sub(f)
                                         f.txtClt.Text = Clt.ToString : f.CMDBuscar.PerformClick()
                                         ' CurrentCell is set to the BtnVer cell before
                                         ' Facturacion.Celda raises the cell event, as a user's
                                         ' click would. That click opens CC0105b, which is handled
                                         ' next.
                                         f.DgClt01.CurrentCell = f.DgClt01.Rows(0).Cells("BtnVer")
                                         Facturacion.Celda(f.DgClt01, f.DgClt01.Columns("BtnVer").Index, 0)
                                         Facturacion.Cerrar(f)
                                     End Sub)
        Dialogos.AlAbrir(Of CC0105b)(Sub(f)
                                         Zona = String.Join(",", f.DGClt05.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("C05Zvt").Value & ":" & r.Cells("V04nam").Value))
                                         Facturacion.Cerrar(f)
                                     End Sub)
        Dim m As New MBtnClientes
        Facturacion.Clic(m.BtnP_CC0106)
        m.Close() : m.Dispose() : Facturacion.Liberar()
        Assert.Equal("97:ZONA PRUEBA", Zona)
        ' No dialog text is expected along the way.
        Assert.Empty(Dialogos.Mensajes)
    End Sub

    <Fact>
    Public Sub Documentos_Por_Fecha_Y_Cobranza_Actualizada_Muestran_Los_Del_Cliente()
        ' I00HOY is read as text in the yyyy-MM-dd form that other tests parse it with. Dating the
        ' documents and the collection on it puts them in the day's screens.
        Dim Hoy = CStr(BaseDatos.Valor("SELECT I00HOY FROM INV00"))
        ' C11NET is set to the balance, so the three documents total 150 + 50 + 0 = 200. The
        ' single collection is 80.
        BaseDatos.Sql("UPDATE CLT11 SET C11FEMI = @p1, C11NET = C11SAL WHERE C11CLT = @p0;" &
                      "INSERT INTO CLT12 (C12CIA, C12AGE, C12CLT, C12IDER, C12SEQ, C12FEMI, C12TRN, C12MON) VALUES (1, 1, @p0, 1, 1, @p1, 301, 80)", Clt, Hoy)
        Dim Docs As String = "", Cobros As String = ""
        Dialogos.AlAbrir(Of CC1106c)(Sub(f)
                                         f.TxtClt.Text = Clt.ToString : f.BtnRef.PerformClick()
                                         Docs = f.LblCanReg.Text & " " & f.LblSaldoBs.Text
                                         Facturacion.Cerrar(f)
                                     End Sub)
        Dialogos.AlAbrir(Of CC1206a)(Sub(f)
                                         f.TxtClt.Text = Clt.ToString : f.BtnRef.PerformClick()
                                         Cobros = f.LblCanReg.Text & " " & f.LblMonBs.Text
                                         Facturacion.Cerrar(f)
                                     End Sub)
        Dim m As New MBtnClientes
        Facturacion.Clic(m.BtnP_CC1106c)
        Facturacion.Clic(m.BtnP_CC1206)
        m.Close() : m.Dispose() : Facturacion.Liberar()
        ' Docs lists all three documents with their total of 200, and Cobros lists the one
        ' collection of 80.
        Assert.Equal("Documentos: 3 " & Format(200D, "N2"), Docs)
        Assert.Equal("Registros: 1 " & Format(80D, "N2"), Cobros)
    End Sub

    <Fact>
    Public Sub Nota_De_Debito_Toma_Sus_Numeros_Y_Suma_El_Iva_Al_Saldo()
        ' Defines transaction 451. ww05a is set to Nothing so the transaction list is read again
        ' and includes 451 when the combo is filled.
        BaseDatos.Sql("INSERT INTO INV05TRN (I05TRN, I05NOM, I05LOK, I05NIV, I05CEX, I05CSG, I05COR) VALUES (451, 'NOTA DE DEBITO', 'N', 9, 1, '+', 7)")
        SaguFact.FacDTMem.ww05a = Nothing
        ' The new document's Ide is expected to be this counter plus one.
        Dim Ide0 = CInt(BaseDatos.Valor("SELECT I00IDE1 FROM INV00"))
        Dialogos.AlAbrir(Of CC1401)(Sub(f)
                                        f.TxtClt.Text = Clt.ToString : f.TxtMonto.Text = "100" : f.TxtIvaP.Text = "16"
                                        ' The combo entry is found by its text rather than by a
                                        ' fixed index.
                                        f.ComboTrn.SelectedIndex = f.ComboTrn.Items.IndexOf("451-NOTA DE DEBITO")
                                        f.BtnGrabar.PerformClick()
                                        Facturacion.Cerrar(f)
                                    End Sub)
        Dim m As New MBtnClientes
        Facturacion.Clic(m.BtnP_CC1401)
        m.Close() : m.Dispose() : Facturacion.Liberar()
        Dim r = BaseDatos.Leer("SELECT C14IDER, C14QUE, C14FAC, C14TRN, C14TRN1, C14BRU, C14ISR, C14SAL FROM CLT14 WHERE C14CLT = @p0", Clt).Rows(0)
        Assert.True(Dialogos.Dijo("Documento Grabado, Numero: " & r("C14FAC") & ", Ide: " & (Ide0 + 1)), String.Join(" | ", Dialogos.Mensajes))
        ' Skip(1) drops C14IDER, and the indexed Where then drops position 1 of what is left,
        ' C14FAC, which the message already checked. The rest are C14QUE 4, C14TRN 451, C14TRN1 7,
        ' C14BRU 100, C14ISR 16 and C14SAL 116, where 100 plus 16 percent gives 116.
        Assert.Equal("4 451 7 100 16 116", String.Join(" ", r.ItemArray.Skip(1).Where(Function(x, i) i <> 1).Select(Function(x) If(TypeOf x Is Decimal, CDec(x).ToString("0.##"), x))))
    End Sub

    <Fact>
    Public Sub Cliente_Nuevo_Toma_Su_Codigo_Del_Contador()
        ' The new customer's code is expected to be this counter plus one.
        Dim Cod0 = CInt(BaseDatos.Valor("SELECT I00CLT FROM INV00"))
        ' The screens chain together: BtnNuevo on CC0106b opens CC0101, which validates the RIF
        ' and opens CC0101a for the data. Each handler closes its form, so control returns down
        ' the chain to the menu click.
        Dialogos.AlAbrir(Of CC0106b)(Sub(f)
                                         f.BtnNuevo.PerformClick()
                                         Facturacion.Cerrar(f)
                                     End Sub)
        Dialogos.AlAbrir(Of CC0101)(Sub(f)
                                        ' ComboRf1 index 0 is stored as V in C01RF1, next to the
                                        ' number typed.
                                        f.ComboRf1.SelectedIndex = 0 : f.TxtC01Rf2.Text = "97000099"
                                        f.BtnValidar.PerformClick()
                                        Facturacion.Cerrar(f)
                                    End Sub)
        Dialogos.AlAbrir(Of CC0101a)(Sub(f)
                                         ' The name and address are stored in upper case, with
                                         ' commas and semicolons kept.
                                         f.TxtC01NamL.Text = "Cliente Nuevo" : f.TxtC01Di1.Text = "Calle 1, Local 2; Piso 3" : f.TxtC01Edo.Text = "1" : f.TxtC01Pob.Text = "1"
                                         f.BtnGrabar.PerformClick()
                                         Facturacion.Cerrar(f)
                                     End Sub)
        Dim m As New MBtnClientes
        Facturacion.Clic(m.BtnP_CC0106)
        m.Close() : m.Dispose() : Facturacion.Liberar()
        Assert.True(Dialogos.Dijo("Cliente Incorporado Correctamente, Codigo: " & (Cod0 + 1)), String.Join(" | ", Dialogos.Mensajes))
        ' ItemArray values are joined untrimmed here.
        Assert.Equal("CLIENTE NUEVO V 97000099 A", String.Join(" ", BaseDatos.Leer("SELECT C01NAM, C01RF1, C01RF2, C01SIT FROM CLT01 WHERE C01COD = @p0", Cod0 + 1).Rows(0).ItemArray))
        Assert.Equal("CALLE 1, LOCAL 2; PISO 3", CStr(BaseDatos.Valor("SELECT C01DI1 FROM CLT01 WHERE C01COD = @p0", Cod0 + 1)).Trim)
    End Sub

    <Fact>
    Public Sub Saldo_De_Clientes_Suma_Los_Documentos_Abiertos_Por_Cliente()
        Dim Saldo As String = "", Docs As String = "", Ini As String = ""
        Dialogos.AlAbrir(Of CC1106a)(Sub(f)
                                         ' The grid can list several customers, so the loop picks
                                         ' the seeded customer's row by code to read its I02Ini.
                                         For Each r As DataGridViewRow In f.DGClt11.Rows
                                             If CInt(r.Cells("C11Clt").Value) = Clt Then Ini = CStr(r.Cells("I02Ini").Value)
                                         Next
                                         Saldo = f.LblSaldoBs.Text : Docs = f.LblCanDoc.Text
                                         Facturacion.Cerrar(f)
                                     End Sub)
        Dim m As New MBtnClientes
        ' Facturacion.Pulsar presses the button found by its name.
        Facturacion.Pulsar(m, "BtnP_CC1106a")
        m.Close() : m.Dispose() : Facturacion.Liberar()
        ' Facturacion.Errores must stay empty through the whole run.
        Assert.Empty(Facturacion.Errores)
        Assert.Equal("01-CEN", Ini)
        ' Only the two documents with a non-zero balance count: 150 + 50 = 200, over 2 documents.
        Assert.Equal(Format(200D, "N2"), Saldo)
        Assert.Equal("2", Docs)
    End Sub
    <Fact>
    Public Sub Libro_De_Ventas_Suma_Los_Documentos_Con_Numero_De_Control_Y_Marca_El_Salto()
        Dim Hoy = CStr(BaseDatos.Valor("SELECT I00HOY FROM INV00"))
        ' Agency 97 is set up here and undone with False after the screens close. The search is
        ' for agency 97, so only the documents seeded under it count.
        Facturacion.Agencia(97, True)
        ' Seeds two documents with control numbers 5001 and 5003, leaving 5002 missing. The first
        ' has net 116 with tax 16, the second 50 with no tax, and a -10 row of transaction 326
        ' hangs on the first.
        BaseDatos.Sql("INSERT INTO CLT11 (C11IDER, C11CIA, C11AGE, C11CLT, C11COD, C11QUE, C11FAC, C11FEMI, C11ROJO1, C11BRU, C11ISR, C11NET) VALUES " &
                      "(970011, 1, 97, @p0, @p0, 1, 601, @p1, 5001, 100, 16, 116), (970012, 1, 97, @p0, @p0, 1, 602, @p1, 5003, 50, 0, 50);" &
                      "INSERT INTO CLT12 (C12CIA, C12AGE, C12CLT, C12COD, C12IDER, C12SEQ, C12FEMI, C12TRN, C12MON) VALUES (1, 97, @p0, @p0, 970011, 1, @p1, 326, -10)", Clt, Hoy)
        Dim Totales As String = "", Marcas As String = ""
        Dialogos.AlAbrir(Of CC1119a)(Sub(f)
                                         f.TxtCodAge.Text = "97" : f.BtnRefresh.PerformClick()
                                         Totales = String.Join(" ", {f.LblC11Neto, f.LblC11NoGr, f.LblC11Base, f.LblC11IsrC, f.LblC11IvaR}.Select(Function(l) l.Text))
                                         Marcas = String.Join(",", f.DgC11a.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("C11QFac").Value & ":" & CDec(r.Cells("C11Neto").Value).ToString("0") & Trim(r.Cells("C11TipTrn").Value)))
                                         Facturacion.Cerrar(f)
                                     End Sub)
        Dim m As New MBtnClientes
        Facturacion.Clic(m.BtnP_CC1119a)
        m.Close() : m.Dispose() : Facturacion.Liberar()
        Facturacion.Agencia(97, False)
        ' Worked example: net is 116 + 50 = 166. The untaxed 50 comes from the second document,
        ' base 100 and tax 16 from the first, and the -10 row shows as 10 in the last label.
        Assert.Equal(String.Join(" ", {166D, 50D, 100D, 16D, 10D}.Select(Function(x) Format(x, "N2"))), Totales)
        ' Each row shows the series as two digits plus the number, as in 01-601, followed by its
        ' net. Only the second row, the one after the gap in control numbers, carries Err.
        Assert.Equal("01-601:116,01-602:50Err.", Marcas)
    End Sub
    <Fact>
    Public Sub Cobranza_Diaria_Lista_Los_Cobros_Y_Los_Resume_Por_Forma_De_Pago()
        Dim Hoy = CStr(BaseDatos.Valor("SELECT I00HOY FROM INV00"))
        ' Defines transactions 352 and 353 and two payments on invoice 501: -80 cash and -5
        ' adjustment. Only the first payment has a CLT12 row with the same C12IDER and C12IDER1,
        ' and the expected marks are Act. for it and Pdte. for the other.
        BaseDatos.Sql("INSERT INTO INV05TRN (I05TRN, I05NOM, I05LOK, I05NIV, I05COR) VALUES (352, 'COBRO EFECTIVO', 'N', 9, 11), (353, 'AJUSTE COBRO', 'N', 9, 16);" &
                      "INSERT INTO CLT15 (C15IDER, C15IDER1, C15CIA, C15AGE, C15COD, C15QUE, C15FAC, C15SEQ, C15FEMI, C15TRN, C15MON, C15MOND) VALUES " &
                      "(970021, 1, 1, 1, @p0, 1, 501, 1, @p1, 352, -80, -2), (970021, 2, 1, 1, @p0, 1, 501, 2, @p1, 353, -5, 0);" &
                      "INSERT INTO CLT12 (C12CIA, C12AGE, C12CLT, C12COD, C12IDER, C12IDER1, C12SEQ, C12FEMI, C12TRN, C12MON) VALUES (1, 1, @p0, @p0, 970021, 1, 1, @p1, 352, -80)", Clt, Hoy)
        Dim Cobros As String = "", Resumen As String = "", Quedan As String = ""
        Dialogos.AlAbrir(Of CC1506a)(Sub(f)
                                         f.TxtClt.Text = Clt.ToString : f.BtnRef.PerformClick()
                                         Cobros = f.LblCanReg.Text & " " & f.LblMonBs.Text & " " & String.Join(",", f.DGClt15.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("C15Pend").Value))
                                         Resumen = String.Join(",", f.DGResumen.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("I05Abr").Value & ":" & CDec(r.Cells("C15MonBs").Value + r.Cells("C15AjuBs").Value).ToString("0")))
                                         ' Eliminating the pending payment leaves the applied one.
                                         Dim p = f.DGClt15.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("C15Pend").Value = "Pdte.")
                                         ' The pending row is found by its mark, not its position,
                                         ' before its delete button is clicked.
                                         f.DGClt15.CurrentCell = p.Cells("BtnEli")
                                         Facturacion.Celda(f.DGClt15, f.DGClt15.Columns("BtnEli").Index, p.Index)
                                         Quedan = String.Join(",", f.DGClt15.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("C15IdeR1").Value & r.Cells("C15Pend").Value))
                                         Facturacion.Cerrar(f)
                                     End Sub)
        Dim m As New MBtnClientes
        Facturacion.Clic(m.BtnP_CC1506)
        m.Close() : m.Dispose() : Facturacion.Liberar()
        ' The total is -80 + -5 = -85.
        Assert.Equal("Registros: 2 " & Format(-85D, "N2") & " Act.,Pdte.", Cobros)
        ' The summary groups by form of payment and shows positive amounts: 80 cash and 5
        ' adjustments.
        Assert.Equal("Efectivo:80,Ajustes:5", Resumen)
        ' Only payment 1, the applied one, remains.
        Assert.Equal("1Act.", Quedan)
    End Sub
    <Fact>
    Public Sub Resumen_De_Cobranza_Del_Cliente_Separa_Cobros_Y_Ajustes()
        Dim Hoy = CStr(BaseDatos.Valor("SELECT I00HOY FROM INV00"))
        ' Seeds three collections: two of transaction 352 for -80 and -20, the first with -2 in
        ' the other currency, and one of 353 for -5.
        BaseDatos.Sql("INSERT INTO INV05TRN (I05TRN, I05NOM, I05LOK, I05NIV, I05COR) VALUES (352, 'COBRO EFECTIVO', 'N', 9, 11), (353, 'AJUSTE COBRO', 'N', 9, 16);" &
                      "INSERT INTO CLT12 (C12CIA, C12AGE, C12CLT, C12COD, C12IDER, C12SEQ, C12FEMI, C12TRN, C12MON, C12MOND) VALUES " &
                      "(1, 1, @p0, @p0, 970031, 1, @p1, 352, -80, -2), (1, 1, @p0, @p0, 970031, 2, @p1, 352, -20, 0), (1, 1, @p0, @p0, 970031, 3, @p1, 353, -5, 0)", Clt, Hoy)
        Dim Resumen As String = ""
        Dialogos.AlAbrir(Of CC1106a)(Sub(f)
                                         ' BtnMoney on the balances screen opens the customer's
                                         ' summary, CC1208a, which is handled next.
                                         f.TxtClt.Text = Clt.ToString : f.BtnMoney.PerformClick()
                                         Facturacion.Cerrar(f)
                                     End Sub)
        Dialogos.AlAbrir(Of CC1208a)(Sub(f)
                                         Resumen = String.Join(" ", {f.LblCltNam, f.LblMonBs, f.LblMonUs, f.LblAjuBs}.Select(Function(l) l.Text))
                                         Facturacion.Cerrar(f)
                                     End Sub)
        Dim m As New MBtnClientes
        Facturacion.Clic(m.BtnP_CC1106a)
        m.Close() : m.Dispose() : Facturacion.Liberar()
        ' Worked example: collections are 80 + 20 = 100, the other currency is 2 and adjustments
        ' are 5, all shown positive after the customer name.
        Assert.Equal("CLIENTE SALDO " & String.Join(" ", {100D, 2D, 5D}.Select(Function(x) Format(x, "N2"))), Resumen)
    End Sub
    <Fact>
    Public Sub Duplicados_Por_Rif_Lista_Los_Clientes_Del_Mismo_Rif_Con_Sus_Documentos()
        ' Gives the seeded customer the number 97000099 and adds a second customer with the same
        ' number. Only grid rows with that number are read.
        BaseDatos.Sql("UPDATE CLT01 SET C01RF2 = 97000099 WHERE C01COD = @p0;" &
                      "INSERT INTO CLT01 (C01COD, C01NAM, C01NAML, C01SIT, C01RF2) VALUES (9700014, 'CLIENTE REPETIDO', 'CLIENTE REPETIDO', 'A', 97000099)", Clt)
        Dim Filas As String = ""
        Dialogos.AlAbrir(Of CC0102a)(Sub(f)
                                         Filas = String.Join(",", f.DgClt01.Rows.Cast(Of DataGridViewRow).Where(Function(r) CInt(r.Cells("C01Rf2").Value) = 97000099).
                                                             Select(Function(r) r.Cells("C01Cod").Value & ":" & r.Cells("RifDup").Value & ":" & r.Cells("CanFac").Value))
                                         Facturacion.Cerrar(f)
                                     End Sub)
        Dim m As New MBtnClientes
        Facturacion.Clic(m.BtnP_CC0102a)
        m.Close() : m.Dispose() : Facturacion.Liberar()
        ' Each row shows the code, the count of customers sharing the number (2) and the document
        ' count: 3 for the seeded customer, empty for the new one.
        Assert.Equal(Clt & ":2:3,9700014:2:", Filas)
    End Sub
    <Fact>
    Public Sub Comision_Por_Transaccion_Lista_Los_Cobros_Del_Vendedor_De_La_Factura()
        Dim Hoy = CStr(BaseDatos.Valor("SELECT I00HOY FROM INV00"))
        ' Seeds seller 97 and invoice 701 sold by that seller, with two collections: 80 of
        ' transaction 352 and 10 of transaction 354.
        BaseDatos.Sql("INSERT INTO INV05TRN (I05TRN, I05NOM, I05LOK, I05NIV, I05COR) VALUES (352, 'COBRO EFECTIVO', 'N', 9, 11), (354, 'RETENCION', 'N', 9, 5);" &
                      "INSERT INTO VEN01 (V01CIA, V01COD, V01NOM) VALUES (1, 97, 'VENDEDOR PRUEBA');" &
                      "INSERT INTO CLT11 (C11IDER, C11SEQ, C11CIA, C11AGE, C11CLT, C11COD, C11QUE, C11FAC, C11VEN, C11NET) VALUES (970041, 0, 1, 1, @p0, @p0, 1, 701, 97, 300);" &
                      "INSERT INTO CLT12 (C12CIA, C12AGE, C12DIV, C12CLT, C12COD, C12IDER, C12IDER1, C12QUE, C12FAC, C12FEMI, C12TRN, C12MON) VALUES " &
                      "(1, 1, 1, @p0, @p0, 970041, 1, 1, 701, @p1, 352, 80), (1, 1, 1, @p0, @p0, 970041, 2, 1, 701, @p1, 354, 10)", Clt, Hoy)
        Dim Vista As String = ""
        Dialogos.AlAbrir(Of CC1261a)(Sub(f)
                                         ' Desde and Hasta are both set to Hoy, so the search
                                         ' covers only the day of the seeded rows.
                                         f.DateHasta.Value = Date.ParseExact(Hoy, "yyyy-MM-dd", Nothing) : f.DateDesde.Value = f.DateHasta.Value
                                         f.TxtVenNro.Text = "97" : f.BtnEnter.PerformClick()
                                         Vista = f.TxtCanReg.Text & " " & f.LblMonBs.Text & " " & f.LblMonOt.Text & " " & f.DgClt12.Rows(0).Cells("V01VenDe").Value & " " & f.DgClt12.Rows(0).Cells("C12Factura").Value
                                         Facturacion.Cerrar(f)
                                     End Sub)
        Dim m As New MBtnClientes
        Facturacion.Clic(m.BtnP_CC1261a)
        m.Close() : m.Dispose() : Facturacion.Liberar()
        ' The 80 shows in the first total and the 10 in the other. C12Factura puts series 1 before
        ' the number 701 padded to seven digits, giving 10000701.
        Assert.Equal("Reg.: 2 " & Format(80D, "#,##0.00") & " " & Format(10D, "#,##0.00") & " 97-VENDEDOR PRUEBA 10000701", Vista)
    End Sub
    <Fact>
    Public Sub Comision_Por_Transaccion_Lista_Los_Cobros_De_La_Division_Escrita()
        Dim Hoy = CStr(BaseDatos.Valor("SELECT I00HOY FROM INV00"))
        ' Seeds a single collection in division 2, which the search by customer and division 2
        ' must find.
        BaseDatos.Sql("INSERT INTO CLT12 (C12CIA, C12AGE, C12DIV, C12CLT, C12COD, C12IDER, C12IDER1, C12QUE, C12FAC, C12FEMI, C12TRN, C12MON) VALUES " &
                      "(1, 1, 2, @p0, @p0, 970042, 1, 1, 702, @p1, 352, 80)", Clt, Hoy)
        Dim Vista As String = ""
        Dialogos.AlAbrir(Of CC1261a)(Sub(f)
                                         f.DateHasta.Value = Date.ParseExact(Hoy, "yyyy-MM-dd", Nothing) : f.DateDesde.Value = f.DateHasta.Value
                                         f.TxtCltNro.Text = Clt.ToString : f.TxtDivNro.Text = "2" : f.BtnEnter.PerformClick()
                                         Vista = f.TxtCanReg.Text & " " & String.Join(",", f.DgClt12.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("C12Factura").Value))
                                         Facturacion.Cerrar(f)
                                     End Sub)
        Dim m As New MBtnClientes
        Facturacion.Clic(m.BtnP_CC1261a)
        m.Close() : m.Dispose() : Facturacion.Liberar()
        Assert.Equal("Reg.: 1 10000702", Vista)
    End Sub
    ''' <summary>
    ''' The screen starts with the open documents: 2, with balance 200. RadioB2 adds the paid one,
    ''' giving 3 documents with the same 200.
    ''' </summary>
    <Fact>
    Public Sub Estado_De_Cuenta_Muestra_Los_Pendientes_Y_Con_Todos_Tambien_Los_Pagados()
        Dim Pendientes As String = "", Todos As String = ""
        Dialogos.AlAbrir(Of CC1106a)(Sub(f)
                                         f.TxtClt.Text = Clt.ToString : f.BtnRef.PerformClick()
                                         ' The BtnVer cell of the first row is made current and
                                         ' then clicked through Facturacion.Celda. That opens
                                         ' CC1106b, which is handled next.
                                         Dim c = f.DGClt11.Columns("BtnVer").Index
                                         f.DGClt11.CurrentCell = f.DGClt11.Rows(0).Cells(c)
                                         Facturacion.Celda(f.DGClt11, c, 0)
                                         Facturacion.Cerrar(f)
                                     End Sub)
        Dialogos.AlAbrir(Of CC1106b)(Sub(f)
                                         Pendientes = f.LblCanReg.Text & " " & f.LblSaldoBs.Text
                                         f.RadioB2.PerformClick()
                                         Todos = f.LblCanReg.Text & " " & f.LblSaldoBs.Text
                                         Facturacion.Cerrar(f)
                                     End Sub)
        Dim m As New MBtnClientes
        Facturacion.Clic(m.BtnP_CC1106a)
        m.Close() : m.Dispose() : Facturacion.Liberar()
        Assert.Equal("Registros: 2 " & Format(200D, "N2"), Pendientes)
        Assert.Equal("Registros: 3 " & Format(200D, "N2"), Todos)
    End Sub
    <Fact>
    Public Sub Comision_Por_Factura_Separa_Otros_Cobros_Y_Toma_Montos_Y_Vendedor_De_La_Venta()
        Dim Hoy = CStr(BaseDatos.Valor("SELECT I00HOY FROM INV00"))
        ' Seeds two collections of invoice 701 by C12TRN1, 11 for -80 and 20 for -10, plus a sale
        ' line of invoice 701 with seller 97, gross 100 and net 116.
        BaseDatos.Sql("INSERT INTO CLT12 (C12CIA, C12AGE, C12DIV, C12CLT, C12COD, C12IDER, C12SEQ, C12QUE, C12FAC, C12FEMI, C12TRN1, C12MON) VALUES " &
                      "(1, 1, 1, @p0, @p0, 970061, 1, 1, 701, @p1, 11, -80), (1, 1, 1, @p0, @p0, 970061, 2, 1, 701, @p1, 20, -10);" &
                      "INSERT INTO INV34MOV (I34IDER, I34CIA, I34AGE, I34CLT, I34QUE, I34AUT, I34VEN, I34LIN, I34BRU, I34IMV, I34NET) VALUES (970061, 1, 1, @p0, 1, 701, 97, 518, 100, 16, 116)", Clt, Hoy)
        Dim Vista As String = ""
        Dialogos.AlAbrir(Of CC1261b)(Sub(f)
                                         f.DateHasta.Value = Date.ParseExact(Hoy, "yyyy-MM-dd", Nothing) : f.DateDesde.Value = f.DateHasta.Value
                                         f.TxtCltNro.Text = Clt.ToString : f.BtnBuscar.PerformClick()
                                         Dim r = f.DgClt12.Rows(0)
                                         Vista = f.TxtCanReg.Text & " " & f.LblCltNam.Text & " " & String.Join(" ", {"C12Factura", "C12MonBs", "C12MonOt", "I34MonA", "I34Neto", "C12Vende"}.Select(Function(c) CDec(r.Cells(c).Value).ToString("0")))
                                         Facturacion.Cerrar(f)
                                     End Sub)
        Dim m As New MBtnClientes
        Facturacion.Clic(m.BtnP_CC1261b)
        m.Close() : m.Dispose() : Facturacion.Liberar()
        ' Worked example: -80 shows as 80 under C12MonBs and -10 as 10 under C12MonOt. Gross 100,
        ' net 116 and seller 97 come from the sale line.
        Assert.Equal("Reg.: 1 CLIENTE SALDO 10000701 80 10 100 116 97", Vista)
    End Sub
    <Fact>
    Public Sub Comision_Por_Factura_Con_Solo_Cobros_En_Moneda_Local_Los_Muestra_En_Positivo()
        Dim Hoy = CStr(BaseDatos.Valor("SELECT I00HOY FROM INV00"))
        ' Seeds only one collection, C12TRN1 11 for -80, so C12MonOt is 0 and the total label
        ' reads a positive 80.
        BaseDatos.Sql("INSERT INTO CLT12 (C12CIA, C12AGE, C12DIV, C12CLT, C12COD, C12IDER, C12SEQ, C12QUE, C12FAC, C12FEMI, C12TRN1, C12MON) VALUES " &
                      "(1, 1, 1, @p0, @p0, 970062, 1, 1, 702, @p1, 11, -80)", Clt, Hoy)
        Dim Vista As String = ""
        Dialogos.AlAbrir(Of CC1261b)(Sub(f)
                                         f.DateHasta.Value = Date.ParseExact(Hoy, "yyyy-MM-dd", Nothing) : f.DateDesde.Value = f.DateHasta.Value
                                         f.TxtCltNro.Text = Clt.ToString : f.BtnBuscar.PerformClick()
                                         Dim r = f.DgClt12.Rows(0)
                                         Vista = f.TxtCanReg.Text & " " & String.Join(" ", {"C12Factura", "C12MonBs", "C12MonOt"}.Select(Function(c) CDec(r.Cells(c).Value).ToString("0"))) & " " & f.LblMonBs.Text
                                         Facturacion.Cerrar(f)
                                     End Sub)
        Dim m As New MBtnClientes
        Facturacion.Clic(m.BtnP_CC1261b)
        m.Close() : m.Dispose() : Facturacion.Liberar()
        Assert.Equal("Reg.: 1 10000702 80 0 " & Format(80D, "#,##0.00"), Vista)
    End Sub
    <Fact>
    Public Sub Ventas_Por_Cliente_Suman_Sus_Facturas_Del_Periodo()
        Dim Hoy = CStr(BaseDatos.Valor("SELECT I00HOY FROM INV00"))
        ' Seeds two invoices for the same customer: gross 100 + 50 = 150 and net 116 + 58 = 174,
        ' summed into one row.
        BaseDatos.Sql("INSERT INTO INV33HED (I33IDER, I33CIA, I33AGE, I33DIV, I33CLT, I33FEH, I33BRU, I33IMV, I33NET) VALUES " &
                      "(970071, 1, 1, 1, @p0, @p1, 100, 16, 116), (970072, 1, 1, 1, @p0, @p1, 50, 8, 58)", Clt, Hoy)
        Dim Vista As String = ""
        Dialogos.AlAbrir(Of In3407a)(Sub(f)
                                         ' Desde is set to Hasta's initial value, limiting the
                                         ' search to one day. CBUsd is unchecked so the amounts
                                         ' stay in local currency.
                                         f.DateDesde.Value = f.DateHasta.Value : f.TxtI33Clt.Text = Clt.ToString : f.CBUsd.Checked = False
                                         f.BtnBuscar.PerformClick()
                                         Vista = f.TxtCanReg.Text & " " & Trim(f.DgInv33.Rows(0).Cells("C01NamL").Value) & " " & f.TxtBru.Text & " " & f.TxtNet.Text
                                         Facturacion.Cerrar(f)
                                     End Sub)
        ' In3407a is opened from the main menu's button.
        Facturacion.Menu.BtnIn3407a.PerformClick()
        Facturacion.Liberar()
        Assert.Equal("Reg.: 1 CLIENTE SALDO " & Format(150D, "N2") & " " & Format(174D, "N2"), Vista)
    End Sub
    <Fact>
    Public Sub Documentos_De_Venta_Del_Cliente_Listan_Sus_Facturas_Con_Su_Total()
        Dim Hoy = CStr(BaseDatos.Valor("SELECT I00HOY FROM INV00"))
        ' Seeds two invoices, 73 and 74, whose nets 116 + 58 give 174.
        BaseDatos.Sql("INSERT INTO INV33HED (I33IDER, I33CIA, I33AGE, I33DIV, I33CLT, I33QUE, I33AUT, I33FEH, I33BRU, I33IMV, I33NET) VALUES " &
                      "(970073, 1, 1, 1, @p0, 1, 73, @p1, 100, 16, 116), (970074, 1, 1, 1, @p0, 1, 74, @p1, 50, 8, 58)", Clt, Hoy)
        Dim Vista As String = ""
        Dialogos.AlAbrir(Of In3306a)(Sub(f)
                                         f.TxtClt.Text = Clt.ToString : f.CBUsd.Checked = False : f.BtnBuscar.PerformClick()
                                         Vista = f.LblCanReg.Text & " " & f.LblTotNet.Text
                                         Facturacion.Cerrar(f)
                                     End Sub)
        Dim m As New MBtnConsultaPrd
        m.MenuIn3306a_m.PerformClick()
        m.Close() : m.Dispose() : Facturacion.Liberar()
        Assert.Equal("Registros: 2 Bs.: " & Format(174D, "N2"), Vista)
    End Sub
    <Fact>
    Public Sub Documentos_De_Venta_Por_Numero_De_Factura_No_Miran_La_Transaccion()
        ' Invoice 1-74 is of transaction 202; the 201 left in its box from an earlier search does not hide it.
        Dim Hoy = CStr(BaseDatos.Valor("SELECT I00HOY FROM INV00"))
        BaseDatos.Sql("INSERT INTO INV33HED (I33IDER, I33CIA, I33AGE, I33DIV, I33CLT, I33QUE, I33AUT, I33TRN, I33FEH, I33BRU, I33IMV, I33NET) VALUES " &
                      "(970073, 1, 1, 1, @p0, 1, 73, 201, @p1, 100, 16, 116), (970074, 1, 1, 1, @p0, 1, 74, 202, @p1, 50, 8, 58)", Clt, Hoy)
        Dim Vista As String = ""
        Dialogos.AlAbrir(Of In3306a)(Sub(f)
                                         ' The first search leaves 201 in TxtTrn. The second
                                         ' search, by invoice 74, must still find that invoice
                                         ' even though it belongs to transaction 202.
                                         f.TxtClt.Text = Clt.ToString : f.TxtTrn.Text = "201" : f.CBUsd.Checked = False : f.BtnBuscar.PerformClick()
                                         f.TxtAut.Text = "74" : f.BtnBuscar.PerformClick()
                                         Vista = f.LblCanReg.Text & " " & f.LblTotNet.Text
                                         Facturacion.Cerrar(f)
                                     End Sub)
        Dim m As New MBtnConsultaPrd
        m.MenuIn3306a_m.PerformClick()
        m.Close() : m.Dispose() : Facturacion.Liberar()
        Assert.Equal("Registros: 1 Bs.: " & Format(58D, "N2"), Vista)
    End Sub
    <Fact>
    Public Sub Documento_De_Varias_Cuotas_Abre_En_La_Cuota_Pedida_Y_Pasa_A_La_Anterior_Con_Sus_Cobros()
        Dim Hoy = CStr(BaseDatos.Valor("SELECT I00HOY FROM INV00"))
        ' Seeds invoice 701 with installment 0 (net 100) and installment 1 (net 60, balance 40),
        ' plus one collection of -20 tied to installment 1.
        BaseDatos.Sql("INSERT INTO CLT11 (C11IDER, C11SEQ, C11CIA, C11AGE, C11CLT, C11COD, C11QUE, C11FAC, C11FEMI, C11FVCM, C11NET, C11SAL) VALUES " &
                      "(970051, 0, 1, 1, @p0, @p0, 1, 701, @p1, @p1, 100, 100), (970051, 1, 1, 1, @p0, @p0, 1, 701, @p1, @p1, 60, 40);" &
                      "INSERT INTO CLT12 (C12CIA, C12AGE, C12CLT, C12COD, C12IDER, C12IDER1, C12SEQ, C12QUE, C12FAC, C12FEMI, C12TRN, C12MON) VALUES (1, 1, @p0, @p0, 970051, 1, 1, 1, 701, @p1, 352, -20)", Clt, Hoy)
        Dim Vista As New List(Of String)
        Dialogos.AlAbrir(Of CC1105a)(Sub(f)
                                         Vista.Add(f.TxtSeq.Text & " " & f.LblC11Net.Text & " " & f.DgClt12.RowCount)
                                         f.BtnAnterior.PerformClick()
                                         Vista.Add(f.TxtSeq.Text & " " & f.LblC11Net.Text & " " & f.DgClt12.RowCount)
                                         Facturacion.Cerrar(f)
                                     End Sub)
        ' Opens invoice 701 of the customer directly. The handler above reads installment 1 first,
        ' then BtnAnterior moves to installment 0.
        Call New CC1105a().PrgCC1105a(1, Clt, 1, 701, 1)
        Facturacion.Liberar()
        ' Worked example: installment 1 shows net 60 with its one collection, and installment 0
        ' shows 100 with no collections.
        Assert.Equal("1 " & Format(60D, "N2") & " 1 | 0 " & Format(100D, "N2") & " 0", String.Join(" | ", Vista))
    End Sub
End Class
