Imports MenuCont

''' <summary>Jobs of MBtnParametros (companies), MBtnBuscar (look-ups), MBtnProcesos (automatic vouchers, close of day) and MBtnData (MenuSegu screens).</summary>
Public Class MenusTests
    Implements IDisposable

    Public Sub New()
        Conta.Entrar()
        ' Company 98 is deleted before each test so the add in Compania_Se_Agrega_Y_Se_Modifica
        ' starts clean. Dispose deletes it again after the test.
        BaseDatos.Sql("DELETE FROM Con01Cia WHERE C01Cia = 98")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        BaseDatos.Sql("DELETE FROM Con01Cia WHERE C01Cia = 98")
        Conta.Limpiar()
    End Sub

    ''' <summary>Opens the sub-menu pMenu as MenuContab does and presses its button pBoton.</summary>
    Private Sub Menu(Of T As Form)(pBoton As String)
        ' The handler for T is registered before the sub-menu is created. It presses the button
        ' named pBoton through Conta.Pulsar and then closes the sub-menu.
        Conta.AlAbrir(Of T)(Sub(f)
                                Conta.Pulsar(f, pBoton)
                                f.Close()
                            End Sub)
        ' Only the three sub-menus named in the Select are opened. For any other T the instance is
        ' created and disposed without opening it.
        Dim m As Form = Activator.CreateInstance(GetType(T))
        Select Case GetType(T).Name
            Case "MBtnParametros" : CType(m, MBtnParametros).ContBtnParametros()
            Case "MBtnBuscar" : CType(m, MBtnBuscar).ContBtnBuscar()
            Case "MBtnProcesos" : CType(m, MBtnProcesos).ContBtnProcesos()
        End Select
        m.Dispose()
    End Sub

    <Fact>
    Public Sub Compania_Se_Agrega_Y_Se_Modifica()
        ' This handler on Ch0106a prints, then finds the row of company 98 and clicks its BtnMod
        ' cell.
        Conta.AlAbrir(Of Ch0106a)(Sub(f)
                                      f.BtnPrint.PerformClick()
                                      Dim i = f.DgCon01.Rows.Cast(Of DataGridViewRow).First(Function(r) CInt(r.Cells("C01Cia").Value) = 98).Index
                                      Conta.Clic(f.DgCon01, "BtnMod", i)
                                      f.Close()
                                  End Sub)
        ' The first Ch0101b fills in company 98 with account 1, year 2026 and period 3, then saves
        ' it.
        Conta.AlAbrir(Of Ch0101b)(Sub(f)
                                      f.TxtC01CIA.Text = "98"
                                      f.TxtC01NOM.Text = "NUEVA CIA"
                                      f.TxtC01NomL.Text = "NUEVA CIA S.A."
                                      f.TxtDireccion.Text = "AV. PRINCIPAL"
                                      f.TxtC01RIFc.Text = "J-98"
                                      f.TxtC01CTA.Text = "1"
                                      f.TxtC01PDO.Text = "3" : f.TxtC01EJR.Text = "2026"
                                      f.BtnModificar.PerformClick()
                                      f.Close()
                                  End Sub)
        ' The second Ch0101b renames the company and sets index 2 in BoxUso and BoxNPP.
        Conta.AlAbrir(Of Ch0101b)(Sub(f)
                                      f.TxtC01NOM.Text = "CIA CAMBIADA" : f.BoxUso.SelectedIndex = 2 : f.BoxNPP.SelectedIndex = 2
                                      f.BtnModificar.PerformClick()
                                      f.Close()
                                  End Sub)
        Menu(Of MBtnParametros)("BtnCH0101")
        ' The two box indexes are stored as C01Uso 2 and C01NPP 4. Editing company 98 must leave
        ' the session on company 97 with its period start of 2026-12-01.
        Assert.Equal("CIA CAMBIADA NUEVA CIA S.A. J-98 1 2026 3 2 4", Conta.Fila("SELECT C01Nom, C01NomL, C01RifC, C01Cta, C01Ejr, C01Pdo, C01Uso, C01NPP FROM Con01Cia WHERE C01Cia = 98"))
        ' The session stays on its company, with the dates of its period
        Assert.Equal("97 2026-12-01", SaguComun.ConDTMem.wCon01c.C01Cia & " " & SaguComun.ConDTMem.wCon01c.C01FehD)
    End Sub

    <Fact>
    Public Sub Cierre_Tras_Modificar_La_Compania_Conserva_Su_Periodo()
        ' This time the company edited is the session's own company, Conta.Cia.
        Conta.AlAbrir(Of Ch0106a)(Sub(f)
                                      Dim i = f.DgCon01.Rows.Cast(Of DataGridViewRow).First(Function(r) CInt(r.Cells("C01Cia").Value) = Conta.Cia).Index
                                      Conta.Clic(f.DgCon01, "BtnMod", i)
                                      f.Close()
                                  End Sub)
        Conta.AlAbrir(Of Ch0101b)(Sub(f)
                                      f.TxtC01NOM.Text = "CIA MODIFICADA" : f.TxtDireccion.Text = "AV. PRINCIPAL"
                                      f.BtnModificar.PerformClick()
                                      f.Close()
                                  End Sub)
        Menu(Of MBtnParametros)("BtnCH0101")
        Dim Visto As String = ""
        Conta.AlAbrir(Of Ch1403)(Sub(f)
                                     ' Ch1403 must show the new name. The MinDate of its date
                                     ' picker must still be the period start.
                                     Visto = f.LblCia.Text & " " & f.DtpFechaPrc.MinDate.ToString("yyyy-MM-dd")
                                     f.Close()
                                 End Sub)
        Menu(Of MBtnProcesos)("BtnCH1403")
        Assert.Equal("CIA MODIFICADA 2026-12-01", Visto)
    End Sub

    ''' <summary>The first grid of a form (screens of other assemblies).</summary>
    Private Function Rejilla(pForm As Control) As DataGridView
        ' The search is depth-first in control order. It returns the first DataGridView found,
        ' searching a child's own controls before moving on to the next sibling, and returns
        ' Nothing when there is none.
        For Each c As Control In pForm.Controls
            If TypeOf c Is DataGridView Then Return c
            Dim g = Rejilla(c)
            If g IsNot Nothing Then Return g
        Next
        Return Nothing
    End Function

    <Fact>
    Public Sub Consultas_Del_Menu_Buscar_Muestran_Lo_De_La_Compania()
        ' A cost-centre title C1 and centre OBRA NORTE are added. Entrar_Sin_Limpiar reloads the
        ' session so the look-ups see them.
        BaseDatos.Sql("INSERT INTO Con05TIT (C05CiaT, C05CdCT, C05NomT) VALUES (@p0, 'C1', 'PROYECTOS');" &
                      "INSERT INTO Con05CDC (C05Cia, C05CdC, C05Nv1, C05Nv2, C05Nv3, C05Nv4, C05Nom) VALUES (@p0, 'C1', 1, 0, 0, 0, 'OBRA NORTE')", Conta.Cia)
        Conta.Entrar_Sin_Limpiar()
        Dim Visto As New List(Of String)
        Conta.AlAbrir(Of Ch0106a)(Sub(f)
                                      Visto.Add("0106 " & f.DgCon01.Rows.Cast(Of DataGridViewRow).Any(Function(r) CInt(r.Cells("C01Cia").Value) = Conta.Cia))
                                      ' This handler is registered inside Ch0106a's handler,
                                      ' before BtnPrint, so the preview window that printing opens
                                      ' is caught. Its title is recorded.
                                      Conta.AlAbrir(Of Form)(Sub(v)
                                                                 Visto.Add(v.Text)
                                                                 v.Close()
                                                             End Sub)
                                      f.BtnPrint.PerformClick()
                                      f.Close()
                                  End Sub)
        Conta.AlAbrir(Of CH0206a)(Sub(f)
                                      Visto.Add("0206 " & f.DG_Con02.RowCount)
                                      f.Close()
                                  End Sub)
        Conta.AlAbrir(Of Ch0306a)(Sub(f)
                                      ' A search for "1101" is expected to list 3 accounts.
                                      f.TxtCuenta.Text = "1101"
                                      f.BtnBuscar.PerformClick()
                                      Visto.Add("0306 " & f.DgCon03.RowCount)
                                      f.Close()
                                  End Sub)
        Conta.AlAbrir(Of CH0506a)(Sub(f)
                                      Visto.Add("0506 " & f.DGCon05t.RowCount)
                                      Conta.Clic(f.DGCon05t, "BtnVer")
                                      f.Close()
                                  End Sub)
        Conta.AlAbrir(Of CH0506b)(Sub(f)
                                      Visto.Add("0506b " & f.DGCon05c.RowCount)
                                      f.Close()
                                  End Sub)
        Conta.AlAbrir(Of CH0606a)(Sub(f)
                                      Visto.Add("0606 " & f.DG06h.RowCount)
                                      Conta.Clic(f.DG06h, "BtnVer")
                                      f.Close()
                                  End Sub)
        Conta.AlAbrir(Of CH0606b)(Sub(f)
                                      Visto.Add("0606b " & f.DG06i.RowCount)
                                      f.Close()
                                  End Sub)
        Conta.AlAbrir(Of CH0706a)(Sub(f)
                                      f.TxtNam.Text = "ASIENTO DE APERTURA" : f.BtnBuscar.Visible = True  ' as typing in it leaves it
                                      f.BtnBuscar.PerformClick()
                                      Visto.Add("0706 " & f.DGCon07a.RowCount)
                                      f.Close()
                                  End Sub)
        Conta.AlAbrir(Of CH0806a)(Sub(f)
                                      Visto.Add("0806 " & f.DGCon08a.RowCount)
                                      f.Close()
                                  End Sub)
        ' The buttons are pressed in the same order as the handlers above, which is the order of
        ' the expected list.
        For Each b In {"BtnCH0106", "BtnCH0206", "BtnCH0306", "BtnCH0506", "BtnCH0606", "BtnCH0706", "BtnCH0806"}
            Menu(Of MBtnBuscar)(b)
        Next
        ' The expected list covers the session company in the directory, then the preview title.
        ' After that come 26 periods, 3 accounts, 1 title and 1 centre, then 1 and 2 rows in the
        ' 0606 grids, 1 concept, and 1 row in 0806.
        Assert.Equal({"0106 True", "Vista Previa - Contabilidad: Directorio de Compañías ", "0206 26", "0306 3", "0506 1", "0506b 1", "0606 1", "0606b 2", "0706 1", "0806 1"}, Visto.ToArray)
    End Sub

    <Fact>
    Public Sub Usuarios_Conectados_Y_Parametros_Del_Sistema_De_MenuSegu()
        ' The earlier PRUEBA97 row is removed first so the insert never duplicates it. The
        ' inserted row is a signed-in user of the CON system.
        BaseDatos.Sql("DELETE FROM Par04a WHERE P04User = 'PRUEBA97';" &
                      "INSERT INTO Par04a (P04SYS, P04User, P04Prog, P04Ent, P04FechE, P04HoraE, P04PC, P04IP) VALUES ('CON', 'PRUEBA97', 'MenuContab', 'S', '2026-12-15', '02:00:00', 'VM', '*')")
        Dim Visto As New List(Of String)
        Conta.AlAbrir(Of MenuSegu.Pa0406a)(Sub(f)
                                               ' The test passes if any cell of the first grid in
                                               ' Pa0406a holds PRUEBA97.
                                               Visto.Add(f.Name & " " & Rejilla(f).Rows.Cast(Of DataGridViewRow).Any(Function(r) r.Cells.Cast(Of DataGridViewCell).Any(Function(c) CStr(c.Value & "").Trim = "PRUEBA97")))
                                               f.Close()
                                           End Sub)
        Conta.AlAbrir(Of MenuSegu.Pa0101a)(Sub(f)
                                               ' Pa0101a only needs its first grid to have at least
                                               ' one row.
                                               Visto.Add(f.Name & " " & (Rejilla(f).RowCount > 0))
                                               f.Close()
                                           End Sub)
        ' Menu does not open MBtnData, so the test opens it directly and clicks both menu items.
        Conta.AlAbrir(Of MBtnData)(Sub(f)
                                       f.MenuAud_Pa0406a.PerformClick()
                                       f.MenuAud_Pa0101a.PerformClick()
                                       f.Close()
                                   End Sub)
        Dim m As New MBtnData
        m.ContBtnData()
        m.Dispose()
        ' The row is deleted before the assertion, so it is removed even when the assertion fails.
        BaseDatos.Sql("DELETE FROM Par04a WHERE P04User = 'PRUEBA97'")
        Assert.Equal({"Pa0406a True", "Pa0101a True"}, Visto.ToArray)
    End Sub

    <Fact>
    Public Sub Comprobante_Automatico_Modificado_Queda_Descuadrado()
        ' The header declares 2 lines and an amount of 5.
        BaseDatos.Sql("INSERT INTO Con16Cpb (C16IdeCpb, C16Cia, C16Ejr, C16Pdo, C16Tip, C16Feh, C16Cpt, C16Can, C16Mon, C16Sys) VALUES (970001, @p0, 2026, 12, 1, '2026-12-05', 'FACTURA 1', 2, 5, 'CLI');" &
                      "INSERT INTO Con17Det (C17IdeCpb, C17IdeMov, C17Cia, C17Ejr, C17Pdo, C17CtaL, C17AuxL, C17CdcL, C17DoH, C17Mon, C17FehR) VALUES (970001, 970001, @p0, 2026, 12, '1101010000000', '000000000', '  00000000', 'D', 5, '2026-12-05'), (970001, 970002, @p0, 2026, 12, '4100000000000', '000000000', '  00000000', 'H', 5, '2026-12-05')", Conta.Cia)
        Dialogos.Iniciar(DialogResult.No)
        Dim Visto As New List(Of String)
        Conta.AlAbrir(Of Ch1601)(Sub(f)
                                     Conta.Clic(f.DgCon16, "BtnMod")
                                     f.Close()
                                 End Sub)
        Conta.AlAbrir(Of Ch1601a)(Sub(f)
                                      ' Row 1 is the credit line. Deleting it leaves 1 line with a
                                      ' difference of 5.00.
                                      f.DGCon17.CurrentCell = f.DGCon17.Rows(1).Cells(0)
                                      f.BtnEliminar.PerformClick()
                                      Visto.Add(f.TxtCanR.Text & " " & f.TxtDifer.Text)
                                      f.BtnSalir.PerformClick()
                                  End Sub)
        Menu(Of MBtnProcesos)("BtnCH1601")
        Assert.Equal("Asientos: 1 Dif.: 5.00", Visto(0))
        Assert.True(Dialogos.Dijo("El Comprobante esta Descuadrado."))
        ' The header and the lines left in the grid are saved.
        Assert.Equal("4 1 5.00", Conta.Fila("SELECT C16St1, C16Can, C16Mon FROM Con16Cpb WHERE C16IdeCpb = 970001"))
        Assert.Equal("970001", Conta.Fila("SELECT Group_Concat(C17IdeMov) FROM Con17Det WHERE C17IdeCpb = 970001"))
    End Sub

    <Fact>
    Public Sub Linea_Eliminada_De_Comprobante_Automatico_Es_La_Elegida_En_La_Rejilla_Ordenada()
        BaseDatos.Sql("INSERT INTO Con16Cpb (C16IdeCpb, C16Cia, C16Ejr, C16Pdo, C16Tip, C16Feh, C16Cpt, C16Can, C16Mon, C16Sys) VALUES (970001, @p0, 2026, 12, 1, '2026-12-05', 'FACTURA 1', 2, 5, 'CLI');" &
                      "INSERT INTO Con17Det (C17IdeCpb, C17IdeMov, C17Cia, C17Ejr, C17Pdo, C17CtaL, C17AuxL, C17CdcL, C17DoH, C17Mon, C17FehR) VALUES (970001, 970001, @p0, 2026, 12, '1101010000000', '000000000', '  00000000', 'D', 5, '2026-12-05'), (970001, 970002, @p0, 2026, 12, '4100000000000', '000000000', '  00000000', 'H', 5, '2026-12-05')", Conta.Cia)
        Dialogos.Iniciar(DialogResult.No)
        Conta.AlAbrir(Of Ch1601)(Sub(f)
                                     Conta.Clic(f.DgCon16, "BtnMod")
                                     f.Close()
                                 End Sub)
        Conta.AlAbrir(Of Ch1601a)(Sub(f)
                                      ' Sorted by D/H descending, the credit line shows first and is the one deleted
                                      f.DGCon17.Sort(f.DGCon17.Columns("C17DoH"), System.ComponentModel.ListSortDirection.Descending)
                                      f.DGCon17.CurrentCell = f.DGCon17.Rows(0).Cells(0)
                                      f.BtnEliminar.PerformClick()
                                      f.BtnSalir.PerformClick()
                                  End Sub)
        Menu(Of MBtnProcesos)("BtnCH1601")
        Assert.Equal("970001", Conta.Fila("SELECT Group_Concat(C17IdeMov) FROM Con17Det WHERE C17IdeCpb = 970001"))
    End Sub

    <Fact>
    Public Sub Linea_De_Comprobante_Automatico_Se_Edita_Con_Doble_Clic()
        BaseDatos.Sql("INSERT INTO Con16Cpb (C16IdeCpb, C16Cia, C16Ejr, C16Pdo, C16Tip, C16Feh, C16Cpt, C16Can, C16Mon, C16Sys) VALUES (970001, @p0, 2026, 12, 1, '2026-12-05', 'FACTURA 1', 2, 5, 'CLI');" &
                      "INSERT INTO Con17Det (C17IdeCpb, C17IdeMov, C17Cia, C17Ejr, C17Pdo, C17CtaL, C17AuxL, C17CdcL, C17DoH, C17Mon, C17Cpt, C17FehR) VALUES (970001, 970001, @p0, 2026, 12, '1101010000000', '000000000', '  00000000', 'D', 5, 'COBRO FACTURA 1', '2026-12-05'), (970001, 970002, @p0, 2026, 12, '4100000000000', '000000000', '  00000000', 'H', 5, 'VENTA FACTURA 1', '2026-12-05')", Conta.Cia)
        Dim Visto As New List(Of String)
        Conta.AlAbrir(Of Ch1601)(Sub(f)
                                     Conta.Clic(f.DgCon16, "BtnMod")
                                     f.Close()
                                 End Sub)
        Conta.AlAbrir(Of Ch1601a)(Sub(f)
                                      ' The C07NOM cell of row 0 is selected, and its value is
                                      ' expected to be the first line's concept.
                                      f.DGCon17.CurrentCell = f.DGCon17.Rows(0).Cells("C07NOM")
                                      Visto.Add(CStr(f.DGCon17.CurrentCell.Value).Trim)
                                      Try
                                          ' OnDoubleClick is Protected in Control, so it is called
                                          ' by reflection. Invoke wraps any exception in a
                                          ' TargetInvocationException, which is why the
                                          ' InnerException is recorded.
                                          GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.DGCon17, {EventArgs.Empty})
                                          Visto.Add(f.TxtC17CtaL.Text & " " & f.TxtC17DoH.Text & " " & f.TxtC17Mon.Text & " " & f.TxtC17Cpt.Text & " [" & f.TxtMsg.Text & "]")
                                      Catch ex As Exception
                                          Visto.Add(ex.InnerException.ToString)
                                      End Try
                                      f.Close()
                                  End Sub)
        Menu(Of MBtnProcesos)("BtnCH1601")
        ' The double click must load row 0's account, D/H, amount and concept into the edit boxes,
        ' with TxtMsg left empty.
        Assert.Equal({"COBRO FACTURA 1", "1101010000000 D 5.00 COBRO FACTURA 1 []"}, Visto.ToArray)
    End Sub

    <Fact>
    Public Sub Lineas_De_Comprobante_Automatico_Se_Graban_Con_Su_Auxiliar()
        ' This marks 1101020000000 as needing an auxiliary (C03Aux = 1). The credit line uses
        ' 4101000000000.
        BaseDatos.Sql("UPDATE Con03 SET C03Aux = 1 WHERE C03Cia = @p0 AND C03CtaL = '1101020000000';" &
                      "INSERT INTO Con16Cpb (C16IdeCpb, C16Cia, C16Ejr, C16Pdo, C16Tip, C16Feh, C16Cpt, C16Can, C16Mon, C16Sys) VALUES (970001, @p0, 2026, 12, 1, '2026-12-05', 'FACTURA 1', 2, 5, 'CLI');" &
                      "INSERT INTO Con17Det (C17IdeCpb, C17IdeMov, C17Cia, C17Ejr, C17Pdo, C17CtaL, C17AuxL, C17CdcL, C17DoH, C17Mon, C17Cpt, C17FehR) VALUES (970001, 970001, @p0, 2026, 12, '1101010000000', '000000000', '  00000000', 'D', 5, 'COBRO FACTURA 1', '2026-12-05'), (970001, 970002, @p0, 2026, 12, '4101000000000', '000000000', '  00000000', 'H', 5, 'VENTA FACTURA 1', '2026-12-05')", Conta.Cia)
        ' The session is reloaded so the changed account is seen.
        Conta.Entrar_Sin_Limpiar()
        ' The same reflected OnDoubleClick method is reused for both lines.
        Dim DobleClic = GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Conta.AlAbrir(Of Ch1601)(Sub(f)
                                     Conta.Clic(f.DgCon16, "BtnMod")
                                     f.Close()
                                 End Sub)
        Conta.AlAbrir(Of Ch1601a)(Sub(f)
                                      ' The debit goes to the bank account for customer 2, the credit follows
                                      f.DGCon17.CurrentCell = f.DGCon17.Rows(0).Cells("C07NOM")
                                      DobleClic.Invoke(f.DGCon17, {EventArgs.Empty})
                                      ' The short form "110102" is typed for the account, along
                                      ' with auxiliary 2 and amount 7.
                                      f.TxtC17CtaL.Text = "110102" : f.TxtC17Aux.Text = "2" : f.TxtC17Mon.Text = "7"
                                      f.BtnGrabar.PerformClick()
                                      f.DGCon17.CurrentCell = f.DGCon17.Rows(1).Cells("C07NOM")
                                      DobleClic.Invoke(f.DGCon17, {EventArgs.Empty})
                                      ' Only the credit amount changes, to 7, so the voucher
                                      ' balances again at 7/7.
                                      f.TxtC17Mon.Text = "7"
                                      f.BtnGrabar.PerformClick()
                                      f.BtnSalir.PerformClick()
                                  End Sub)
        Menu(Of MBtnProcesos)("BtnCH1601")
        ' The expected header is status 0 with 2 lines and 7.00.
        Assert.Equal("0 2 7.00", Conta.Fila("SELECT C16St1, C16Can, C16Mon FROM Con16Cpb WHERE C16IdeCpb = 970001"))
        Dim Lineas = BaseDatos.Leer("SELECT C17IdeMov, C17CtaL, C17Ide, C17Aux, C17AuxL, C17DoH, C17Mon, C17Cpt FROM Con17Det WHERE C17IdeCpb = 970001 ORDER BY C17IdeMov")
        ' The debit line keeps its concept and now carries account 1101020000000, C17Ide 1,
        ' auxiliary 2 and its stored auxiliary key. The credit line keeps auxiliary 0.
        Assert.Equal("970001 1101020000000 1 2 010000002 D 7.00 COBRO FACTURA 1|970002 4101000000000 0 0 000000000 H 7.00 VENTA FACTURA 1",
                     String.Join("|", Lineas.Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r.ItemArray.Select(Function(x) CStr(x).Trim)))))
    End Sub

    <Fact>
    Public Sub Comprobante_Automatico_Guarda_Sus_Textos_Con_Coma()
        ' The header concept contains a comma.
        BaseDatos.Sql("INSERT INTO Con16Cpb (C16IdeCpb, C16Cia, C16Ejr, C16Pdo, C16Tip, C16Feh, C16Cpt, C16Can, C16Mon, C16Sys) VALUES (970001, @p0, 2026, 12, 1, '2026-12-05', 'FACTURA 1, CAJA', 2, 5, 'CLI');" &
                      "INSERT INTO Con17Det (C17IdeCpb, C17IdeMov, C17Cia, C17Ejr, C17Pdo, C17CtaL, C17AuxL, C17CdcL, C17DoH, C17Mon, C17Cpt, C17FehR) VALUES (970001, 970001, @p0, 2026, 12, '1101010000000', '000000000', '  00000000', 'D', 5, 'COBRO FACTURA 1', '2026-12-05'), (970001, 970002, @p0, 2026, 12, '4101000000000', '000000000', '  00000000', 'H', 5, 'VENTA FACTURA 1', '2026-12-05')", Conta.Cia)
        Conta.AlAbrir(Of Ch1601)(Sub(f)
                                     Conta.Clic(f.DgCon16, "BtnMod")
                                     f.Close()
                                 End Sub)
        Conta.AlAbrir(Of Ch1601a)(Sub(f)
                                      f.DGCon17.CurrentCell = f.DGCon17.Rows(0).Cells("C07NOM")
                                      GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.DGCon17, {EventArgs.Empty})
                                      ' The edited line's concept also gets a comma.
                                      f.TxtC17Cpt.Text = "COBRO FACTURA 1, CAJA"
                                      f.BtnGrabar.PerformClick()
                                      f.BtnSalir.PerformClick()
                                  End Sub)
        Menu(Of MBtnProcesos)("BtnCH1601")
        ' The header's concept and the edited line's concept keep their comma
        Assert.Equal("FACTURA 1, CAJA|COBRO FACTURA 1, CAJA", Conta.Fila("SELECT C16Cpt FROM Con16Cpb WHERE C16IdeCpb = 970001") & "|" &
                     Conta.Fila("SELECT C17Cpt FROM Con17Det WHERE C17IdeMov = 970001"))
    End Sub

    <Fact>
    Public Sub Fin_De_Dia_Borra_Los_Actualizados_Y_Deja_Los_Pendientes()
        ' With No as the reply, Pend (10 against 9) stays pending while Act balances and is
        ' posted.
        Dialogos.Iniciar(DialogResult.No)
        Dim Pend = Conta.Comprobante("DESCUADRE", "1.1.01.01", "D", "10", "310", "H", "9")
        Dim Act = Conta.Comprobante("CUADRADO", "1.1.01.01", "D", "10", "310", "H", "10")
        Conta.AlAbrir(Of Ch1403)(Sub(f)
                                     ' The process date is set to today and confirmed with
                                     ' BtnEnter before BtnFinDia runs the close of day.
                                     f.DtpFechaPrc.Value = Today
                                     f.BtnEnter.PerformClick()
                                     f.BtnFinDia.PerformClick()
                                     f.Close()
                                 End Sub)
        Menu(Of MBtnProcesos)("BtnCH1403")
        ' The posted voucher's rows are gone from Con14Cpb and Con15Det, but its Con12Cpb header
        ' remains. The pending one keeps status 4.
        Assert.Equal(0, CInt(BaseDatos.Valor("SELECT Count(*) FROM Con14Cpb WHERE C14IdeCpb = @p0", Act)) + CInt(BaseDatos.Valor("SELECT Count(*) FROM Con15Det WHERE C15IdeCpb = @p0", Act)))
        Assert.Equal("4", Conta.Fila("SELECT C14St1 FROM Con14Cpb WHERE C14IdeCpb = @p0", Pend))
        Assert.Equal(1, CInt(BaseDatos.Valor("SELECT Count(*) FROM Con12Cpb WHERE C12IdeCpb = @p0", Act)))
    End Sub
End Class
