Imports MenuFact

''' <summary>Special processes reached from the main menu: the stock-row repair.</summary>
Public Class ParametrosTests
    Implements IDisposable
    ''' <summary>
    ''' Cia 97 is used only to clear INV01CIA, and Cod is the product code the tests insert; line,
    ''' list and division 97 are written as literals in the queries.
    ''' </summary>
    Const Cia As Integer = 97, Cod As Integer = 9702

    ''' <summary>
    ''' Clears first, so rows left by a test that stopped early do not meet the inserts.
    ''' </summary>
    Public Sub New()
        Facturacion.Entrar()
        Limpiar()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Limpiar()
    End Sub

    Private Sub Limpiar()
        BaseDatos.Sql("DELETE FROM INV01CIA WHERE I01CIA = @p0; DELETE FROM INV32MOV WHERE I32COD = @p1; DELETE FROM INV52LPR WHERE I52COD = @p1;" &
                      "DELETE FROM INV21FAB WHERE I21COD = @p1; DELETE FROM INV22EXI WHERE I22COD = @p1; DELETE FROM INV20PRD WHERE I20COD = @p1;" &
                      "DELETE FROM INV11LIN WHERE I11LIN = 97; DELETE FROM ORC11 WHERE O11LIN = 97; DELETE FROM ORC21 WHERE O21LIN = 97;" &
                      "DELETE FROM INV51LPR WHERE I51NRO = 97; DELETE FROM INV52TC1 WHERE I521NRO = 97; DELETE FROM INV52TC2 WHERE I522NRO = 97;" &
                      "DELETE FROM DIV01 WHERE D01NRO = 97; DELETE FROM DIV02 WHERE D02NRO = 97", Cia, Cod)
    End Sub

    <Fact>
    Public Sub Parametro_De_Minimos_Y_Maximos_Se_Graba_Para_La_Linea()
        BaseDatos.Sql("INSERT INTO INV11LIN (I11LIN, I11NAM, I11CMT) VALUES (97, 'LINEA PRUEBA', 0)")
        SaguFact.FacDTMem.ww11a = Nothing
        Grabar_Minimos("97", "30", "BtnInsertar")
        Assert.True(Dialogos.Mensajes.Count = 0, String.Join(" | ", Dialogos.Mensajes))
        ' The row holds the values Grabar_Minimos typed: type 1, 30 days, 15, cycle 1, cost up to
        ' 100, factor 2 and 6.
        Assert.Equal("1 30 15 1 100 2 6", String.Join(" ", BaseDatos.Leer("SELECT O11TIP, O11TPOREP, O11FSEGR, O11CICLO, O11COSTOH, O11FACT, O11FACMES FROM ORC11 WHERE O11LIN = 97").Rows(0).ItemArray.Select(Function(x) CDec(x).ToString("0.##"))))
    End Sub

    <Fact>
    Public Sub Parametro_De_Minimos_Y_Maximos_Se_Graba_Tras_Corregir_Un_Dato()
        BaseDatos.Sql("INSERT INTO INV11LIN (I11LIN, I11NAM, I11CMT) VALUES (97, 'LINEA PRUEBA', 0)")
        SaguFact.FacDTMem.ww11a = Nothing
        Dialogos.AlAbrir(Of Oc1101)(Sub(f)
                                        f.TxtO11Tip.Text = "1" : f.TxtO11Lin.Text = "97" : f.TxtO11Sub.Text = "0" : f.ComboRangoCosto.SelectedIndex = 0
                                        f.BtnAgregar.PerformClick()
                                        Facturacion.Cerrar(f)
                                    End Sub)
        Dialogos.AlAbrir(Of Oc1101a)(Sub(f)
                                         ' The first attempt uses 0 days; the same screen is then
                                         ' corrected to 30 and Insertar is pressed again.
                                         f.TxtO11TpoRep.Text = "0" : f.TxtO11FSegr.Text = "15" : f.TxtO11Ciclo.Text = "1" : f.TxtO11CostoD.Text = "0"
                                         f.TxtO11CostoH.Text = "100" : f.TxtO11Fact.Text = "2" : f.TxtO11FacMes.Text = "6"
                                         f.BtnInsertar.PerformClick()
                                         f.TxtO11TpoRep.Text = "30"
                                         f.BtnInsertar.PerformClick()
                                         Facturacion.Cerrar(f)
                                     End Sub)
        Dim m As New MBtnParametros
        Facturacion.Clic(m.BtnOc1101)
        m.Close() : m.Dispose() : Facturacion.Liberar()
        ' Exactly one message for the two attempts, and a single row with the corrected 30.
        Assert.Equal(1, Dialogos.Mensajes.Count)
        Assert.Equal("1 30 15 1 100 2 6", String.Join(" ", BaseDatos.Leer("SELECT O11TIP, O11TPOREP, O11FSEGR, O11CICLO, O11COSTOH, O11FACT, O11FACMES FROM ORC11 WHERE O11LIN = 97").Rows(0).ItemArray.Select(Function(x) CDec(x).ToString("0.##"))))
    End Sub

    <Fact>
    Public Sub Incremento_Porcentual_Multiplica_El_Precio_En_Dolares_De_La_Linea()
        BaseDatos.Sql("INSERT INTO INV11LIN (I11LIN, I11NAM, I11CMT) VALUES (97, 'LINEA PRUEBA', 0);" &
                      "INSERT INTO INV52LPR (I52CIA, I52NRO, I52TIP, I52COD, I52PRV, I52LIN, I52USD, I52PVP) VALUES (1, 1, 1, @p0, 1, 97, 2, 9)", Cod)
        SaguFact.FacDTMem.ww11a = Nothing
        Dim Vista As In5202d = Nothing
        Dialogos.AlAbrir(Of In5202d)(Sub(f)
                                         Vista = f
                                         f.TxtTip.Text = "1" : f.TxtLin.Text = "97" : f.TxtPorcIncr.Text = "1.5"
                                         f.Btn_Enter.PerformClick()
                                         f.Btn_Calcular.PerformClick()
                                         f.Close()
                                     End Sub)
        Dim w As New In5202d
        ' PrgIn5202d runs list 1 of company 1 on a new instance; the handler above drives the
        ' screen it shows and keeps it in Vista so it can be disposed afterwards.
        w.PrgIn5202d(New ClInv51 With {.I51Cia = 1, .I51Nro = 1})
        Vista.Dispose()
        Assert.True(Dialogos.Dijo("La Modificacion del PVP en USD se ha ejecutado"), String.Join(" | ", Dialogos.Mensajes))
        ' 2 × 1.5 = 3 dollars, while the bolivar price stays 9.
        Assert.Equal("3 9", String.Join(" ", BaseDatos.Leer("SELECT I52USD, I52PVP FROM INV52LPR WHERE I52COD = @p0", Cod).Rows(0).ItemArray.Select(Function(x) CDec(x).ToString("0.##"))))
    End Sub

    <Fact>
    Public Sub Linea_Nueva_Se_Graba_Y_Con_Productos_No_Se_Elimina()
        Dim Vista As IN1101 = Nothing
        Dialogos.AlAbrir(Of IN1101)(Sub(f)
                                        Vista = f
                                        f.TxtI11Lin.Text = "97" : f.TxtI11Nam.Text = "linea prueba"
                                        BaseDatos.Sql("INSERT INTO INV20PRD (I20CIA, I20TIP, I20COD, I20LIN) VALUES (1, 1, @p0, 97)", Cod)
                                        f.BtnAgregar.PerformClick()
                                        Dim r = f.Dg11.Rows.Cast(Of DataGridViewRow).First(Function(x) CInt(x.Cells("I11Lin").Value) = 97)
                                        f.Dg11.CurrentCell = r.Cells("BtnEli")
                                        ' Delete on row 97 is refused; the name typed in lower
                                        ' case is stored as LINEA PRUEBA.
                                        Facturacion.Celda(f.Dg11, f.Dg11.Columns("BtnEli").Index, r.Index)
                                        f.Close()
                                    End Sub)
        Dim m As New MBtnParametros
        Facturacion.Clic(m.BtnIn1101)
        m.Close() : m.Dispose() : Vista.Dispose()
        Assert.Equal("LINEA PRUEBA", BaseDatos.Valor("SELECT Trim(I11NAM) FROM INV11LIN WHERE I11LIN = 97"))
        Assert.True(Dialogos.Dijo("Tiene:1 Productos Asociados"), String.Join(" | ", Dialogos.Mensajes))
    End Sub

    <Fact>
    Public Sub Division_Asignada_Y_Luego_Eliminada_No_Impide_Consultar_Las_Divisiones()
        Dim Vista As String = ""
        ' The two Di0101 handlers are used in the order the screens open, matching the first and
        ' third clicks below: create division 97, then delete it.
        Dialogos.AlAbrir(Of Di0101)(Sub(f)
                                        f.TxtD01NRO.Text = "97" : f.BtnValidar.PerformClick()
                                        f.TxtD01NAM.Text = "DIVISION PRUEBA" : f.BtnInsertar.PerformClick()
                                        f.Close()
                                    End Sub)
        Dialogos.AlAbrir(Of DI0201)(Sub(f)
                                        ' Marks division 97 in the grid's table and saves, so it
                                        ' is assigned before it is deleted.
                                        CType(f.DGDiv02.DataSource, DataTable).Select("D01Nro = 97")(0)("D01Chk") = True
                                        f.BtnModificar.PerformClick()
                                        f.Close()
                                    End Sub)
        Dialogos.AlAbrir(Of Di0101)(Sub(f)
                                        f.TxtD01NRO.Text = "97" : f.BtnValidar.PerformClick()
                                        f.BtnEliminar.PerformClick()
                                        f.Close()
                                    End Sub)
        Dialogos.AlAbrir(Of DI0206a)(Sub(f)
                                         ' Each listed row is written as number:name.
                                         Vista = String.Join(" ", f.DG_Div02.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("D01Nro").Value & ":" & r.Cells("D01Nam").Value))
                                         f.Close()
                                     End Sub)
        ' wwD01 is saved so it can be put back whatever the outcome.
        Dim m As New MBtnParametros, c As New MBtnConsultaPar, Antes = SaguFact.FacDTMem.wwD01
        Facturacion.Clic(m.BtnDi0101) : Facturacion.Clic(m.BtnDi0201) : Facturacion.Clic(m.BtnDi0101)
        ' The division list is read again, as on its first use in a session.
        SaguFact.FacDTMem.wwD01 = Nothing
        Try
            Facturacion.Clic(c.BtnDi0206)
        Finally
            SaguFact.FacDTMem.wwD01 = Antes
            m.Close() : m.Dispose() : c.Close() : c.Dispose()
        End Try
        ' The list still shows division 1 and keeps 97 with an empty name after its deletion, and
        ' the query screen opens without failing.
        Assert.Equal("1:GENERAL 97:", Vista)
    End Sub

    <Fact>
    Public Sub Precio_En_Dolares_Por_La_Tasa_Da_El_Precio_En_Bolivares()
        ' No INV52LPR row is inserted, so the row asserted below is the one the screen saved.
        BaseDatos.Sql("INSERT INTO INV21FAB (I21CIA, I21TIP, I21COD, I21PRV, I21FAB, I21NAM, I21SOR) VALUES (1, 1, @p0, 1, 'TST-9702', 'PRUEBA', 0)", Cod)
        Dim Vista As In5201a = Nothing
        Dialogos.AlAbrir(Of In5201a)(Sub(f)
                                         Vista = f
                                         f.TxtI52Usd.Text = "10" : f.TxtI52Tasa.Text = "4.5"
                                         f.BtnGrabar.PerformClick()
                                     End Sub)
        Dim w As New In5201a
        ' PrgIn5201a is called with 1, 1, the product code and 1, and the screen it shows gets 10
        ' dollars at rate 4.5.
        w.PrgIn5201a(1, 1, Cod, 1)
        Vista.Dispose()
        Assert.True(Dialogos.Dijo("Precio Grabado Correctamente"), String.Join(" | ", Dialogos.Mensajes))
        ' 10 × 4.5 = 45 bolivars; the invariant culture keeps the point as the separator.
        Assert.Equal("10 4.5 45", String.Join(" ", BaseDatos.Leer("SELECT I52USD, I52TASA, I52PVP FROM INV52LPR WHERE I52NRO = 1 AND I52COD = @p0", Cod).Rows(0).ItemArray.Select(Function(x) CDec(x).ToString("0.##", Globalization.CultureInfo.InvariantCulture))))
    End Sub

    <Fact>
    Public Sub Productos_Sin_Existencia_Crea_El_Registro_Que_Falta()
        ' A movement row for 9702 with no stock row, plus its factory row.
        BaseDatos.Sql("INSERT INTO INV32MOV (I32CIA, I32AGE, I32TIP, I32COD, I32PRV) VALUES (1, 1, 1, @p0, 1);" &
                      "INSERT INTO INV21FAB (I21CIA, I21TIP, I21COD, I21PRV, I21FAB, I21NAM, I21SOR) VALUES (1, 1, @p0, 1, 'TST-9702', 'PRUEBA', 0)", Cod)
        Dialogos.AlAbrir(Of IN2206e)(Sub(f)
                                         ' BeginInvoke posts the clicks to the form's message
                                         ' loop, so they run once the screen is showing; Reparar
                                         ' is pressed twice, and the close comes after.
                                         f.BeginInvoke(Sub()
                                                           f.Btn_Reparar.PerformClick()
                                                           f.Btn_Reparar.PerformClick()
                                                           f.Close()
                                                       End Sub)
                                     End Sub)
        Dim w As New IN2206e
        w.Prg_In2206e()
        Assert.True(Dialogos.Dijo("Ya han sido Reparados"))
        ' The created stock row takes the factory code TST-9702 from INV21FAB.
        Assert.Equal("TST-9702", BaseDatos.Valor("SELECT Trim(I22FAB) FROM INV22EXI WHERE I22CIA = 1 AND I22AGE = 1 AND I22COD = @p0", Cod))
    End Sub
    <Fact>
    Public Sub Productos_Sin_Existencia_Repara_Tambien_El_Movimiento_Sin_Codigo_De_Fabrica()
        ' Only the movement row is inserted, with no INV21FAB row for the code.
        BaseDatos.Sql("INSERT INTO INV32MOV (I32CIA, I32AGE, I32TIP, I32COD, I32PRV) VALUES (1, 1, 1, @p0, 1)", Cod)
        Dim Fallo As String = ""
        Dialogos.AlAbrir(Of IN2206e)(Sub(f)
                                         f.BeginInvoke(Sub()
                                                           Try
                                                               f.Btn_Reparar.PerformClick()
                                                               f.Btn_Reparar.PerformClick()
                                                           Catch ex As Exception
                                                               ' An exception is kept and shown in the assert
                                                               ' message instead of being lost on the message loop.
                                                               Fallo = ex.Message
                                                           Finally
                                                               f.Close()
                                                           End Try
                                                       End Sub)
                                     End Sub)
        Dim w As New IN2206e
        w.Prg_In2206e()
        Assert.True(Dialogos.Dijo("Ya han sido Reparados"), Fallo & String.Join(" | ", Dialogos.Mensajes))
        ' With no factory row, the stock row is still created, with an empty factory code.
        Assert.Equal("", BaseDatos.Valor("SELECT Trim(I22FAB) FROM INV22EXI WHERE I22CIA = 1 AND I22AGE = 1 AND I22COD = @p0", Cod))
    End Sub
    <Fact>
    Public Sub Tasa_Global_De_La_Lista_Se_Graba_Desde_La_Existencia_Nacional()
        BaseDatos.Sql("INSERT INTO INV51LPR (I51CIA, I51NRO, I51NAM) VALUES (1, 97, 'LISTA PRUEBA')")
        Dim Vistas As New List(Of Form), Tasa As String = ""
        ' The user name is replaced by one containing an apostrophe and put back in Finally.
        Dim Nombre = SaguFact.SegSagu.Wp03a.P03aNombre
        SaguFact.SegSagu.Wp03a.P03aNombre = "D'ALESSANDRO"
        Dialogos.AlAbrir(Of IN2208a)(Sub(f)
                                         Vistas.Add(f)
                                         ' PVP in IN2208a opens In5202a, whose handler is
                                         ' registered next.
                                         f.BtnPVP.PerformClick()
                                         f.Close()
                                     End Sub)
        Dialogos.AlAbrir(Of In5202a)(Sub(f)
                                         Vistas.Add(f)
                                         Dim r = f.Dg52a.Rows.Cast(Of DataGridViewRow).First(Function(x) CInt(x.Cells("I51Nro").Value) = 97)
                                         f.Dg52a.CurrentCell = r.Cells("BtnMod")
                                         ' Modify on list 97 loads its global rate for editing; 40
                                         ' is typed and saved.
                                         Facturacion.Celda(f.Dg52a, f.Dg52a.Columns("BtnMod").Index, r.Index)
                                         f.TxtI521TasaC.Text = "40"
                                         f.Btn_Modificar.PerformClick()
                                         ' The grid is read again after saving.
                                         Tasa = f.Dg52a.Rows.Cast(Of DataGridViewRow).First(Function(x) CInt(x.Cells("I51Nro").Value) = 97).Cells("I521TasaC").Value.ToString
                                         f.Close()
                                     End Sub)
        Dim m As New MBtnConsultaPrd
        Try
            m.MenuIn2208a_m.PerformClick()
        Finally
            SaguFact.SegSagu.Wp03a.P03aNombre = Nombre
        End Try
        m.Close() : m.Dispose()
        Vistas.ForEach(Sub(v) v.Dispose())
        Assert.Equal(40D, CDec(Tasa))
        ' The rate row keeps 40 and the user name with its apostrophe.
        Assert.Equal("40 D'ALESSANDRO", String.Join(" ", BaseDatos.Leer("SELECT I521TASAC, I521USR FROM INV52TC1 WHERE I521CIA = 1 AND I521NRO = 97").Rows(0).ItemArray.Select(Function(x) If(TypeOf x Is Decimal, CDec(x).ToString("0"), x.ToString))))
    End Sub
    <Fact>
    Public Sub Tasa_Por_Tipo_Se_Graba_Y_Calcula_El_Precio_En_Bolivares_De_La_Lista()
        ' List 97 with global rates 40 and 20, and a price for product 9702 of 2 dollars and 9
        ' bolivars.
        BaseDatos.Sql("INSERT INTO INV51LPR (I51CIA, I51NRO, I51NAM) VALUES (1, 97, 'LISTA PRUEBA');" &
                      "INSERT INTO INV52TC1 (I521CIA, I521NRO, I521TASAC, I521TASAH) VALUES (1, 97, 40, 20);" &
                      "INSERT INTO INV52LPR (I52CIA, I52NRO, I52TIP, I52COD, I52PRV, I52USD, I52PVP) VALUES (1, 97, 1, @p0, 1, 2, 9)", Cod)
        Dim Vistas As New List(Of Form), Nombre = SaguFact.SegSagu.Wp03a.P03aNombre
        SaguFact.SegSagu.Wp03a.P03aNombre = "D'ALESSANDRO"
        Dialogos.AlAbrir(Of In5202a)(Sub(f)
                                         Vistas.Add(f)
                                         Dim r = f.Dg52a.Rows.Cast(Of DataGridViewRow).First(Function(x) CInt(x.Cells("I51Nro").Value) = 97)
                                         f.Dg52a.CurrentCell = r.Cells("BtnSel")
                                         Facturacion.Celda(f.Dg52a, f.Dg52a.Columns("BtnSel").Index, r.Index)
                                         ' Selecting list 97 and then Calcular leads on to
                                         ' In5202b, whose handler is registered next.
                                         Facturacion.Clic(f.Btn_Calcular)
                                         f.Close()
                                     End Sub)
        Dialogos.AlAbrir(Of In5202b)(Sub(f)
                                         Vistas.Add(f)
                                         f.TxtTip.Text = "1" : f.TxtLin.Text = "0" : f.TxtI522Tasa.Text = "40" : f.TxtI522Dia.Text = "N"
                                         f.BtnInsertar.PerformClick()
                                         Facturacion.Clic(f.Btn_Calcular)
                                         f.Close()
                                     End Sub)
        Dim w As New In5202a
        Try
            ' PrgIn5202a runs on a new instance; the two handlers above drive the screens it
            ' opens, in that order.
            w.PrgIn5202a()
        Finally
            SaguFact.SegSagu.Wp03a.P03aNombre = Nombre
        End Try
        Vistas.ForEach(Sub(v) v.Dispose()) : w.Dispose()
        Assert.Equal("1 0 40 N D'ALESSANDRO", String.Join(" ", BaseDatos.Leer("SELECT I522TIP, I522LIN, I522TASA, I522DIA, I522USR FROM INV52TC2 WHERE I522NRO = 97").Rows(0).ItemArray.Select(Function(x) If(TypeOf x Is Decimal, CDec(x).ToString("0"), x.ToString))))
        ' 2 dollars × 40 = 80 bolivars, with rate 40 and the user recorded on the price row.
        Assert.Equal("40 80 D'ALESSANDRO", String.Join(" ", BaseDatos.Leer("SELECT I52TASA, I52PVP, I52CLAN FROM INV52LPR WHERE I52NRO = 97 AND I52COD = @p0", Cod).Rows(0).ItemArray.Select(Function(x) If(TypeOf x Is Decimal, CDec(x).ToString("0"), x.ToString))))
    End Sub

    <Fact>
    Public Sub Parametros_De_Una_Linea_Sin_Sub_Linea_No_Traen_Los_De_Las_Lineas_Siguientes()
        BaseDatos.Sql("INSERT INTO INV11LIN (I11LIN, I11NAM, I11CMT) VALUES (97, 'LINEA PRUEBA', 0), (98, 'LINEA SIGUIENTE', 0)")
        SaguFact.FacDTMem.ww11a = Nothing
        Dim Lineas As String = ""
        Try
            For Each Lin In {"97", "98"}
                Grabar_Minimos(Lin, "30", "BtnInsertar")
            Next
            ' Line 97 with sub-line 0 (every sub-line of the line), then Enter.
            Dialogos.AlAbrir(Of Oc1101)(Sub(f)
                                            f.TxtO11Tip.Text = "1" : f.TxtO11Lin.Text = "97" : f.TxtO11Sub.Text = "0" : f.ComboRangoCosto.SelectedIndex = 0
                                            f.BtnEnter.PerformClick()
                                            ' Collects the line numbers that the grid's table
                                            ' holds after Enter.
                                            Lineas = String.Join(" ", CType(f.Dg11p.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) r("O11Lin").ToString))
                                            Facturacion.Cerrar(f)
                                        End Sub)
            Dim c As New MBtnParametros
            Facturacion.Clic(c.BtnOc1101)
            c.Close() : c.Dispose() : Facturacion.Liberar()
        Finally
            BaseDatos.Sql("DELETE FROM ORC11 WHERE O11LIN = 98; DELETE FROM INV11LIN WHERE I11LIN = 98")
            SaguFact.FacDTMem.ww11a = Nothing
        End Try
        Assert.Equal("97", Lineas)
    End Sub

    <Fact>
    Public Sub Parametro_De_Minimos_Y_Maximos_Se_Graba_Y_Modifica_Con_Un_Usuario_Cuyo_Nombre_Lleva_Apostrofe()
        BaseDatos.Sql("INSERT INTO INV11LIN (I11LIN, I11NAM, I11CMT) VALUES (97, 'LINEA PRUEBA', 0)")
        SaguFact.FacDTMem.ww11a = Nothing
        Dim Nombre = SaguFact.SegSagu.Wp03a.P03aNombre, Grabado As String = ""
        SaguFact.SegSagu.Wp03a.P03aNombre = "D'ALESSANDRO"
        Try
            ' Insertar the first time, Modificar the second (the setting then exists).
            For Each Boton In {"BtnInsertar", "BtnModificar"}
                ' 30 days with Insertar, then 45 with Modificar on the setting that now exists.
                Grabar_Minimos("97", If(Boton = "BtnInsertar", "30", "45"), Boton)
                Grabado &= String.Join(" ", BaseDatos.Leer("SELECT O11TPOREP, O11USER FROM ORC11 WHERE O11LIN = 97").Rows.Cast(Of DataRow).Select(Function(r) CDec(r(0)).ToString("0") & " " & r(1))) & "|"
            Next
        Finally
            SaguFact.SegSagu.Wp03a.P03aNombre = Nombre
        End Try
        Assert.True(Dialogos.Mensajes.Count = 0, String.Join(" | ", Dialogos.Mensajes))
        ' Both saves keep the apostrophe in O11USER and show no message.
        Assert.Equal("30 D'ALESSANDRO|45 D'ALESSANDRO|", Grabado)
    End Sub

    <Fact>
    Public Sub Calculo_De_Dos_Rangos_De_Una_Linea_Muestra_Cada_Parametro_Una_Vez()
        BaseDatos.Sql("INSERT INTO INV11LIN (I11LIN, I11NAM, I11CMT) VALUES (97, 'LINEA PRUEBA', 0);" &
                      "INSERT INTO INV21FAB (I21CIA, I21TIP, I21COD, I21PRV, I21FAB, I21NAM, I21SOR, I21LIN) VALUES (1, 1, @p0, 1, 'TST-9702', 'PRUEBA', 0, 97)", Cod)
        SaguFact.FacDTMem.ww11a = Nothing
        Grabar_Minimos("97", "30", "BtnInsertar")
        Grabar_Minimos("97", "30", "BtnInsertar", 1)
        ' Maximos y Minimos (Oc2101): Calcular on the line's first range, then the list it reloads.
        Dim Filas As String = ""
        Dialogos.AlAbrir(Of Oc2101)(Sub(f)
                                        f.TxtO11Tip.Text = "1" : f.BtnValidar.PerformClick()
                                        Dim r = f.Dg11p.Rows.Cast(Of DataGridViewRow).First(Function(x) CInt(x.Cells("O11Lin").Value) = 97)
                                        f.Dg11p.CurrentCell = r.Cells("BtnCal")
                                        Facturacion.Celda(f.Dg11p, f.Dg11p.Columns("BtnCal").Index, r.Index)
                                        Filas = String.Join(" ", CType(f.Dg11p.DataSource, DataTable).Select("O11Lin = 97").Select(Function(x) x("O11Orden").ToString.Trim))
                                        Facturacion.Cerrar(f)
                                    End Sub)
        ' Generar is pressed as soon as Oc2101a opens.
        Dialogos.AlAbrir(Of Oc2101a)(Sub(f) f.BtnGenerar.PerformClick())
        Dim m As New OcMenu1
        Facturacion.Clic(m.BtnMaxMin)
        m.Close() : m.Dispose() : Facturacion.Liberar()
        Assert.True(Dialogos.Dijo("Se Completo el Proceso"), String.Join(" | ", Dialogos.Mensajes))
        ' Each range appears once: orders 1D and 2D.
        Assert.Equal("1D 2D", Filas)
    End Sub

    ''' <summary>Oc1101 on line pLin, sub-line 0, cost range pRango, then Oc1101a with pTpoRep days and the button pBoton (Insertar or Modificar).</summary>
    Private Sub Grabar_Minimos(pLin As String, pTpoRep As String, pBoton As String, Optional pRango As Integer = 0)
        ' Both handlers are registered before the click on BtnOc1101 opens Oc1101, which leads on
        ' to Oc1101a.
        Dialogos.AlAbrir(Of Oc1101)(Sub(f)
                                        f.TxtO11Tip.Text = "1" : f.TxtO11Lin.Text = pLin : f.TxtO11Sub.Text = "0" : f.ComboRangoCosto.SelectedIndex = pRango
                                        f.BtnAgregar.PerformClick()
                                        Facturacion.Cerrar(f)
                                    End Sub)
        Dialogos.AlAbrir(Of Oc1101a)(Sub(f)
                                         f.TxtO11TpoRep.Text = pTpoRep : f.TxtO11FSegr.Text = "15" : f.TxtO11Ciclo.Text = "1" : f.TxtO11CostoD.Text = "0"
                                         f.TxtO11CostoH.Text = "100" : f.TxtO11Fact.Text = "2" : f.TxtO11FacMes.Text = "6"
                                         ' The button is found by name among all nested controls;
                                         ' index 0 throws when no control has that name.
                                         CType(f.Controls.Find(pBoton, True)(0), Button).PerformClick()
                                         Facturacion.Cerrar(f)
                                     End Sub)
        Dim m As New MBtnParametros
        Facturacion.Clic(m.BtnOc1101)
        m.Close() : m.Dispose() : Facturacion.Liberar()
    End Sub
End Class
