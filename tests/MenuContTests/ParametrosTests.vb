Imports MenuCont

''' <summary>Parameter screens from MBtnParametros: chart of accounts, cost centres, auxiliary groups, concepts and voucher types.</summary>
Public Class ParametrosTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit makes a new instance of the class for each test, so Conta.Entrar runs before every
    ''' test and Dispose runs after it.
    ''' </summary>
    Public Sub New()
        Conta.Entrar()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Deletes what the tests add by hand or through the screens: group 97 with its
        ' auxiliaries, auxiliary 97 of group 1, and concepts 9701 and 9702.
        BaseDatos.Sql("DELETE FROM Con06i WHERE C06Ide = 97 OR (C06Ide = 1 AND C06Aux = 97); DELETE FROM Con06h WHERE C06IdeH = 97; DELETE FROM Con07Cpt WHERE C07Cod IN (9701, 9702)")
        Conta.Limpiar()
    End Sub

    <Fact>
    Public Sub Plan_De_Cuentas_Agrega_Una_Cuenta_Y_Recalcula_Su_Nivel()
        Dim Visto As String = ""
        ' The handlers are registered first and run once Frm.ContCH0301 opens the screen. BtnNuevo
        ' opens Ch0301a, whose handler saves the account, so the search by AHORRO that follows
        ' already finds it.
        Conta.AlAbrir(Of Ch0301)(Sub(f)
                                        f.TxtCta.Text = "1.1.01.03"
                                        f.BtnNuevo.PerformClick()
                                        f.TxtCta.Text = "" : f.TxtNom.Text = "AHORRO"
                                        f.BtnBuscar.PerformClick()
                                        Visto = f.DgCon03.RowCount & " " & CStr(f.DgCon03.Rows(0).Cells("C03Nom").Value).Trim
                                        f.Close()
                                    End Sub)
        Conta.AlAbrir(Of Ch0301a)(Sub(f)
                                         f.RadioCuenta.PerformClick()
                                         f.TxtC03Nom.Text = "BANCO DE AHORRO"
                                         f.BtnAddMod.PerformClick()
                                     End Sub)
        Dim Frm As New Ch0301
        Frm.ContCH0301()
        Assert.Equal("1 BANCO DE AHORRO", Visto)
        Assert.Equal("BANCO DE AHORRO M 4 1101030000000", Conta.Fila("SELECT C03Nom, C03Top, C03Flg, C03CtaL FROM Con03 WHERE C03Cia = @p0 AND C03CtaE = '1.1.01.03'", Conta.Cia))
    End Sub

    <Fact>
    Public Sub Centros_De_Costo_Del_Grupo_Incorpora_Modifica()
        Dim Visto As String = ""
        BaseDatos.Sql("INSERT INTO Con05TIT (C05CiaT, C05CdCT, C05NomT) VALUES (@p0, 'T9', 'GRUPO PRUEBA')", Conta.Cia)
        Dim Grupo As New clCon05t With {.C05CdCT = "T9", .C05NomT = "GRUPO PRUEBA"}
        ' Three passes run on the same form: 3, then 3.1, then 3.1 again under a new name. By the
        ' third pass 3.1 exists, so the button reads Modificar, which is captured before it is
        ' pressed.
        Conta.AlAbrir(Of Ch0501c)(Sub(f)
                                         f.TxtC05Nv1.Text = "3" : f.TxtC05Nom.Text = "VENTAS"
                                         f.BtnEnter.PerformClick()
                                         f.BtnFuncion.PerformClick()
                                         f.TxtC05Nv1.Text = "3" : f.TxtC05Nv2.Text = "1" : f.TxtC05Nom.Text = "VENTAS NORTE"
                                         f.BtnEnter.PerformClick()
                                         f.BtnFuncion.PerformClick()
                                         f.TxtC05Nv1.Text = "3" : f.TxtC05Nv2.Text = "1" : f.TxtC05Nom.Text = "VENTAS ZONA NORTE"
                                         f.BtnEnter.PerformClick()
                                         Visto = f.BtnFuncion.Text
                                         f.BtnFuncion.PerformClick()
                                         f.Close()
                                     End Sub)
        Dim Frm As New Ch0501c
        Frm.MantCh0501(Grupo)
        Assert.Equal("Modificar", Visto)
        ' The code joins group T9 with each level written as two digits, giving "T9-03.01". C05Flg
        ' is expected as 2 for this centre, which has two levels filled.
        Assert.Equal("VENTAS ZONA NORTE 2 T9-03.01", Conta.Fila("SELECT C05Nom, C05Flg, C05CdCE FROM Con05CDC WHERE C05Cia = @p0 AND C05CdC = 'T9' AND C05Nv1 = 3 AND C05Nv2 = 1", Conta.Cia))
        ' Without a description nothing is offered to save
        Dim Frm2 As New Ch0501c
        ' A fresh run types only level 4 and no description, so BtnFuncion stays hidden and LblMsg
        ' asks for the description.
        Conta.AlAbrir(Of Ch0501c)(Sub(f)
                                         f.TxtC05Nv1.Text = "4"
                                         f.BtnEnter.PerformClick()
                                         Visto = f.BtnFuncion.Visible & " " & f.LblMsg.Text
                                         f.Close()
                                     End Sub)
        Frm2.MantCh0501(Grupo)
        Assert.Equal("False Coloque la Descripcion del CENTRO DE COSTO", Visto)
    End Sub

    <Fact>
    Public Sub Centro_De_Costo_Por_Niveles_Abre_El_De_La_Compania_Y_Lo_Modifica()
        BaseDatos.Sql("INSERT INTO Con05TIT (C05CiaT, C05CdCT, C05NomT) VALUES (@p0, 'T9', 'GRUPO PRUEBA')", Conta.Cia)
        ' Creates centre 3 VENTAS through the group screen, so CH0501a has a company centre to
        ' load.
        Conta.AlAbrir(Of Ch0501c)(Sub(f)
                                         f.TxtC05Nv1.Text = "3" : f.TxtC05Nom.Text = "VENTAS"
                                         f.BtnEnter.PerformClick()
                                         f.BtnFuncion.PerformClick()
                                         f.Close()
                                     End Sub)
        Dim Frm As New Ch0501c
        Frm.MantCh0501(New clCon05t With {.C05CdCT = "T9", .C05NomT = "GRUPO PRUEBA"})
        Dim Visto As String = ""
        Conta.AlAbrir(Of CH0501a)(Sub(f)
                                         Visto = f.TxtC05NOM.Text
                                         f.TxtC05NOM.Text = "VENTAS SUR" : f.TxtC05CT1.Text = "1" : f.TxtC05CT2.Text = "2" : f.TxtC05PC1.Text = "10"
                                         f.BtnModificar.PerformClick()
                                     End Sub)
        Dim Cdc As New CH0501a
        ' Opens the company's centre with level one 3 and the other levels 0, the one created
        ' above. The handler reads its name before overwriting it.
        Cdc.Inicia(CStr(Conta.Cia), 3, 0, 0, 0)
        Assert.Equal("VENTAS", Visto)
        Assert.True(Dialogos.Dijo("Registro Modificado Correctamente"), String.Join(" | ", Dialogos.Mensajes))
        ' The percentage typed as 10 reads back as 10.00 next to the new name.
        Assert.Equal("VENTAS SUR 10.00", Conta.Fila("SELECT C05Nom, C05PC1 FROM Con05CDC WHERE C05Cia = @p0 AND C05CdC = 'T9' AND C05Nv1 = 3", Conta.Cia))
    End Sub

    <Fact>
    Public Sub Grupos_De_Auxiliares_Incorpora_Y_Abre_Sus_Auxiliares()
        Conta.AlAbrir(Of Ch0601)(Sub(f)
                                        f.TxtC06IdeH.Text = "97" : f.TxtC06NomH.Text = "PROVEEDORES PRUEBA"
                                        f.BtnEnter.PerformClick()
                                        f.BtnFuncion.PerformClick()
                                        f.Close()
                                    End Sub)
        Dim Frm As New Ch0601
        Frm.ContCh0601(Nothing)
        ' The new group is stored with C06CiaR N, since nothing on the screen set it.
        Assert.Equal("PROVEEDORES PRUEBA N", Conta.Fila("SELECT C06NomH, C06CiaR FROM Con06h WHERE C06IdeH = 97"))
        ' The group's auxiliaries and the look-up of one of them
        BaseDatos.Sql("INSERT INTO Con06i (C06Ide, C06Aux, C06Nom) VALUES (97, 5, 'PROVEEDOR CINCO')")
        ' The auxiliary was inserted straight into the table, so the in-memory copy is reloaded
        ' before the look-up screen reads it.
        SaguComun.ConDTMem.CargarCon06i()
        Conta.AlAbrir(Of CH0606b)(Sub(f)
                                         ' Group 97 has only auxiliary 5, so the row selected with
                                         ' BtnSel is that one, and it comes back in
                                         ' RetornoCh0606b.
                                         Conta.Clic(f.DG06i, "BtnSel")
                                     End Sub)
        Dim Ver As New CH0606b
        Ver.ConCh0606b(97)
        Assert.Equal("5 PROVEEDOR CINCO", Ver.RetornoCh0606b.C06Aux & " " & Ver.RetornoCh0606b.C06Nom)
    End Sub

    <Fact>
    Public Sub Auxiliar_Nuevo_Se_Incorpora_Desde_Uno_Del_Grupo()
        ' Removes any auxiliary 97 of group 1 left from before and reloads the cache, so the save
        ' below is a new incorporation.
        BaseDatos.Sql("DELETE FROM Con06i WHERE C06Ide = 1 AND C06Aux = 97")
        SaguComun.ConDTMem.CargarCon06i()
        Dim Visto As String = ""
        ' The chain starts only at m.ContBtnParametros: BtnCH0601 opens Ch0601, and its BtnAux
        ' opens Ch0601a. Each handler closes its form, so control returns up the chain.
        Conta.AlAbrir(Of MBtnParametros)(Sub(f)
                                             f.BtnCH0601.PerformClick()
                                             f.Close()
                                         End Sub)
        Conta.AlAbrir(Of Ch0601)(Sub(f)
                                     ' Group 1's row is found by its key, not by its position in
                                     ' the grid.
                                     Dim i = f.DG06h.Rows.Cast(Of DataGridViewRow).First(Function(r) CInt(r.Cells("C06IdeH").Value) = 1).Index
                                     Conta.Clic(f.DG06h, "BtnAux", i)
                                     f.Close()
                                 End Sub)
        Conta.AlAbrir(Of Ch0601a)(Sub(f)
                                      ' "Mod." of customer 1, then a new code and name
                                      Conta.Clic(f.DG06i, "BtnMod")
                                      ' A new code typed over the one loaded by Mod. turns the
                                      ' edit of customer 1 into an incorporation. The button must
                                      ' then read Incorporar, with LblMsg empty.
                                      f.TxtC06Aux.Text = "97" : f.TxtC06Nom.Text = "CLIENTE PRUEBA"
                                      f.BtnFuncion.PerformClick()
                                      Visto = f.BtnFuncion.Text & " " & f.LblMsg.Text
                                      f.Close()
                                  End Sub)
        Dim m As New MBtnParametros
        m.ContBtnParametros()
        m.Dispose()
        Assert.Equal("Incorporar ", Visto)
        Assert.Equal("CLIENTE PRUEBA CON 0 97", Conta.Fila("SELECT C06Nom, C06Sys, C06Cia, C06Cod FROM Con06i WHERE C06Ide = 1 AND C06Aux = 97"))
        ' Customer 1 keeps its name and no duplicate-key message appears, so the save added a row
        ' rather than overwriting the loaded one.
        Assert.Equal("CLIENTE UNO", Conta.Fila("SELECT C06Nom FROM Con06i WHERE C06Ide = 1 AND C06Aux = 1"))
        Assert.False(Dialogos.Dijo("Duplicate"), String.Join(" | ", Dialogos.Mensajes))
    End Sub

    <Fact>
    Public Sub Concepto_Se_Modifica_Y_No_Queda_Vacio()
        Dim Visto As String = ""
        BaseDatos.Sql("INSERT INTO Con07Cpt (C07Cod, C07Nom, C07Feh) VALUES (9701, 'CONCEPTO VIEJO', '2026-01-01')")
        Dim w As New clCon07 : w.Lee_Un_Codigo(9701)
        Conta.AlAbrir(Of Ch0701m)(Sub(f)
                                         ' An empty name is refused with a message. The second
                                         ' press saves the name upper-cased, with the comma kept.
                                         f.TxtC07Nom.Text = ""
                                         f.BtnModificar.PerformClick()
                                         Visto = f.LblMsg.Text
                                         f.TxtC07Nom.Text = "Concepto nuevo, revisado"
                                         f.BtnModificar.PerformClick()
                                     End Sub)
        Dim Frm As New Ch0701m
        Frm.MantCh0701m(w)
        Assert.Equal("Coloque la Descripcion del CONCEPTO", Visto)
        Assert.Equal("CONCEPTO NUEVO, REVISADO", Conta.Fila("SELECT C07Nom FROM Con07Cpt WHERE C07Cod = 9701"))
    End Sub

    <Fact>
    Public Sub Concepto_Se_Busca_Por_Codigo_Mostrando_Todos()
        ' Posts a voucher that uses the concept CONCEPTO BUSCADO; the concept's code is then read
        ' back from the voucher to drive the search.
        Conta.Comprobante("CONCEPTO BUSCADO", "1.1.01.01", "D", "5", "410", "H", "5")
        Dim Cod = BaseDatos.Valor("SELECT C14Cod FROM Con14Cpb WHERE C14Cia = @p0", Conta.Cia)
        Dim Visto As String = ""
        Conta.AlAbrir(Of MBtnParametros)(Sub(f)
                                             f.BtnCH0701.PerformClick()
                                             f.Close()
                                         End Sub)
        Conta.AlAbrir(Of Ch0701c)(Sub(f)
                                      ' "Mostrar Todos" is the screen's default
                                      f.TxtCod.Text = CStr(Cod)
                                      f.BtnBuscar.PerformClick()
                                      ' Visto joins the count label with each row's concept name
                                      ' and its count of uses.
                                      Visto = f.LblCanReg.Text & String.Concat(f.DGCon07a.Rows.Cast(Of DataGridViewRow).Select(Function(r) " " & CStr(r.Cells("C07Nom").Value) & " " & r.Cells("C07CanTot").Value))
                                      f.Close()
                                  End Sub)
        Dim m As New MBtnParametros
        m.ContBtnParametros()
        m.Dispose()
        ' Its uses: the voucher and its posting, a header and two lines each
        Assert.Equal("Registros: 1 CONCEPTO BUSCADO 6", Visto)
    End Sub

    <Fact>
    Public Sub Conceptos_Sin_Uso_Buscados_Por_Codigo_Elimina_Solo_El_Mostrado()
        BaseDatos.Sql("INSERT INTO Con07Cpt (C07Cod, C07Nom, C07Feh) VALUES (9701, 'CONCEPTO SIN USO A', '2026-01-01'), (9702, 'CONCEPTO SIN USO B', '2026-01-01')")
        Dim Visto As String = ""
        Conta.AlAbrir(Of Ch0701c)(Sub(f)
                                      ' RadioBCero lists concepts without uses, and both seeded
                                      ' concepts qualify. The code search narrows the list to
                                      ' 9701, so BtnEliminar must delete that one alone and leave
                                      ' 9702.
                                      f.RadioBCero.PerformClick()
                                      f.TxtCod.Text = "9701"
                                      f.BtnBuscar.PerformClick()
                                      Visto = f.LblCanReg.Text
                                      f.BtnEliminar.PerformClick()
                                      f.Close()
                                  End Sub)
        Dim Frm As New Ch0701c
        Frm.MantCh0701c("")
        Assert.Equal("Registros: 1", Visto)
        Assert.Equal(0, CInt(BaseDatos.Valor("SELECT Count(*) FROM Con07Cpt WHERE C07Cod = 9701")))
        Assert.Equal("CONCEPTO SIN USO B", Conta.Fila("SELECT C07Nom FROM Con07Cpt WHERE C07Cod = 9702"))
    End Sub

    <Fact>
    Public Sub Tipos_De_Comprobante_Agrega_Un_Tipo_Desde_La_Lista()
        Dim Visto As String = ""
        ' Before type 7 exists, entering it lists two rows in DGCon08a. CH0801a then adds the
        ' type, storing its lower-case name upper-cased, with C08Lok N and C08Sts 0.
        Conta.AlAbrir(Of Ch0801m)(Sub(f)
                                         f.TxtC08Tip.Text = "7"
                                         f.BtnEnter.PerformClick()
                                         Visto = CStr(f.DGCon08a.RowCount)
                                         f.Close()
                                     End Sub)
        Conta.AlAbrir(Of CH0801a)(Sub(f)
                                         f.TxtC08NOM.Text = "nomina"
                                         f.BtnInsertar.PerformClick()
                                     End Sub)
        Dim Frm As New Ch0801m
        Frm.PrgCh0801()
        Assert.Equal("2", Visto)
        Assert.Equal("NOMINA N 0", Conta.Fila("SELECT C08Nom, C08Lok, C08Sts FROM Con08 WHERE C08Cia = @p0 AND C08Tip = 7", Conta.Cia))
    End Sub
    <Fact>
    Public Sub Fechas_De_Periodos_Quincenales_Desde_El_20_Terminan_Tras_Empezar()
        ' 24 periods a year makes them fortnightly. Conta.Entrar_Sin_Limpiar enters again so the
        ' new setting is read without clearing the data.
        BaseDatos.Sql("UPDATE Con01Cia SET C01Can = 24 WHERE C01Cia = @p0", Conta.Cia)
        Conta.Entrar_Sin_Limpiar()
        Conta.AlAbrir(Of CH0201a)(Sub(f)
                                      f.DtpC02FEHD.Value = New Date(2028, 1, 20)
                                      f.BtnInsertar.PerformClick()
                                  End Sub)
        Dim Frm As New CH0201a
        Frm.MantCh0201a("2028")
        ' Worked example: from the 20th of January, the first fortnight runs 15 days to the 3rd of
        ' February. The second runs 16 days, from the 4th to the 19th.
        Assert.Equal("2028-01-20 2028-02-03", Conta.Fila("SELECT C02FehD, C02FehH FROM Con02EyP WHERE C02Cia = @p0 AND C02Ejr = 2028 AND C02Pdo = 1", Conta.Cia))
        Assert.Equal("2028-02-04 2028-02-19", Conta.Fila("SELECT C02FehD, C02FehH FROM Con02EyP WHERE C02Cia = @p0 AND C02Ejr = 2028 AND C02Pdo = 2", Conta.Cia))
        ' Period 0 spans the whole fiscal year, ending the day before the same date a year later.
        Assert.Equal("2028-01-20 2029-01-19", Conta.Fila("SELECT C02FehD, C02FehH FROM Con02EyP WHERE C02Cia = @p0 AND C02Ejr = 2028 AND C02Pdo = 0", Conta.Cia))
        Assert.True(Dialogos.Dijo("Registros Incorporados"), String.Join(" | ", Dialogos.Mensajes))
    End Sub

    ''' <summary>
    ''' With day 1 the periods are calendar months. In this leap year, period 2 is all of February
    ''' up to the 29th, and period 0 is the calendar year.
    ''' </summary>
    <Theory>
    <InlineData(1, "2028-02-01 2028-02-29", "2028-01-01 2028-12-31")>
    <InlineData(31, "2028-02-29 2028-03-30", "2028-01-31 2029-01-30")>
    Public Sub Fechas_De_Periodos_Genera_Los_12_Periodos_Y_El_Del_Ejercicio(pDia As Integer, pPeriodo2 As String, pEjercicio As String)
        Conta.AlAbrir(Of CH0201a)(Sub(f)
                                      f.DtpC02FEHD.Value = New Date(2028, 1, pDia)
                                      f.BtnInsertar.PerformClick()
                                  End Sub)
        Dim Frm As New CH0201a
        Frm.MantCh0201a("2028")
        Assert.Equal(13, CInt(BaseDatos.Valor("SELECT Count(*) FROM Con02EyP WHERE C02Cia = @p0 AND C02Ejr = 2028", Conta.Cia)))
        ' With day 31, February has no 31st, so period 2 starts on February's last day and ends
        ' the day before the 31st of March.
        Assert.Equal(pPeriodo2, Conta.Fila("SELECT C02FehD, C02FehH FROM Con02EyP WHERE C02Cia = @p0 AND C02Ejr = 2028 AND C02Pdo = 2", Conta.Cia))
        Assert.Equal(pEjercicio, Conta.Fila("SELECT C02FehD, C02FehH FROM Con02EyP WHERE C02Cia = @p0 AND C02Ejr = 2028 AND C02Pdo = 0", Conta.Cia))
    End Sub
End Class
