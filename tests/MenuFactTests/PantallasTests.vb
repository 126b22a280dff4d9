Imports MenuFact

''' <summary>Each button of each menu opens its screen with no error.</summary>
Public Class PantallasTests
    ''' <summary>
    ''' Every test starts from Facturacion.Entrar; tests that write rows delete them themselves.
    ''' </summary>
    Public Sub New()
        Facturacion.Entrar()
    End Sub

    <Fact>
    Public Sub Inicio_Pide_La_Clave_Y_Se_Cierra_Por_La_Licencia()
        ' Showing MenuFactura replaces the session and connection objects, so both are kept here
        ' to be put back in Finally.
        Dim Seg = SaguFact.SegSagu, Cnx = SaguFact.Conex
        Dim Firmo As Boolean = False
        ' The callback only records that the sign-in was asked for.
        Sesion.Firmar(Sub() Firmo = True)
        Dim m As New MenuFactura
        Try
            m.Show()
            Assert.True(Firmo)
            Assert.True(Dialogos.Dijo("Su Licencia Expiro el: " & vbCrLf), String.Join(" | ", Dialogos.Mensajes))
            ' The expired license closes the menu, so it is either disposed or hidden.
            Assert.True(m.IsDisposed OrElse Not m.Visible)
            Assert.Equal("ADMIN", SaguFact.SegSagu.Wp03a.P03aUser.Trim)
            ' No Par04A row is left for this program.
            Assert.Equal(0L, CLng(BaseDatos.Valor("SELECT Count(*) FROM Par04A WHERE P04SYS = 'FAC' AND P04Prog = 'MenuFactura'")))
        Finally
            ' The other tests keep working behind the check, on the test database.
            SaguFact.SegSagu = Seg : SaguFact.Conex = Cnx
            MenuSegu.LanmedexComun.SegLanmedex = Seg : MenuSegu.LanmedexComun.Conex = Cnx
            BaseDatos.Conectar("FAC")
        End Try
    End Sub

    <Fact>
    Public Sub Menu_Toma_Compania_Agencia_Y_Division()
        Dim m = Facturacion.Menu
        Assert.Equal("COMPANIA PRINCIPAL", m.LblCiaNam.Text)
        Assert.Equal("CENTRAL", m.LblAgeNam.Text)
        Assert.Equal("GENERAL", m.LblDivNam.Text)
        Assert.True(m.PanelMenu.Visible)
        Assert.Equal(1, SaguFact.FacDTMem.ww02a.I02Age)
    End Sub

    <Fact>
    Public Sub Papel_De_Seguridad_Muestra_Tipo_Descripcion_Y_Sistema()
        ' The delete runs first so that only one row with type 97 exists when the screen lists
        ' PDS01.
        BaseDatos.Sql("DELETE FROM PDS01 WHERE P01TIP = 97; INSERT INTO PDS01 (P01CIA, P01AGE, P01TIP, P01NAM, P01SYS) VALUES (1, 1, 97, 'FORMA PRUEBA', 'FAC')")
        Dim Fila As String = ""
        Dialogos.AlAbrir(Of Pd0106a)(Sub(f)
                                         ' Try/Finally closes the screen even when First finds no
                                         ' row 97 and throws.
                                         Try
                                             Dim r = f.DGPds04.Rows.Cast(Of DataGridViewRow).First(Function(x) CInt(x.Cells("P01TIP").Value) = 97)
                                             Fila = r.Cells("P01NAM").Value & " " & r.Cells("P01SYS").Value
                                         Finally
                                             f.Close()
                                         End Try
                                     End Sub)
        Facturacion.Menu.BtnPd0106a.PerformClick()
        BaseDatos.Sql("DELETE FROM PDS01 WHERE P01TIP = 97")
        Assert.Equal("FORMA PRUEBA FAC", Fila)
    End Sub

    <Fact>
    Public Sub Papel_De_Seguridad_Doble_Clic_Devuelve_El_Tipo_Elegido()
        BaseDatos.Sql("DELETE FROM PDS01 WHERE P01TIP = 97; INSERT INTO PDS01 (P01CIA, P01AGE, P01TIP, P01NAM, P01SYS) VALUES (1, 1, 97, 'FORMA PRUEBA', 'FAC')")
        Dim Prg As Pd0106a = Nothing
        Dialogos.AlAbrir(Of Pd0106a)(Sub(f)
                                         Prg = f
                                         Try
                                             Dim r = f.DGPds04.Rows.Cast(Of DataGridViewRow).First(Function(x) CInt(x.Cells("P01TIP").Value) = 97)
                                             f.DGPds04.CurrentCell = r.Cells("P01NAM")
                                             ' OnDoubleClick is protected, so it is invoked
                                             ' through reflection on the grid to raise its double
                                             ' click.
                                             Facturacion.Hacer(f, Sub() GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.DGPds04, {EventArgs.Empty}))
                                         Finally
                                             f.Close()
                                         End Try
                                     End Sub)
        Facturacion.Menu.BtnPd0106a.PerformClick()
        BaseDatos.Sql("DELETE FROM PDS01 WHERE P01TIP = 97")
        Assert.Empty(Facturacion.Errores)
        ' The returned name is trimmed of trailing ¬ characters before comparing.
        Assert.Equal("97 FORMA PRUEBA", Prg.RetornoPd0106a.P01Tip & " " & Prg.RetornoPd0106a.P01Nam.TrimEnd("¬"c))
    End Sub

    <Theory>
    <InlineData("MBtnClientes")>
    <InlineData("MBtnConsulta")>
    <InlineData("MBtnConsultaPrd")>
    <InlineData("MBtnConsultaPar")>
    <InlineData("MBtnConsultaClt")>
    <InlineData("MBtnEspeciales")>
    <InlineData("MBtnParametros")>
    <InlineData("MBtnProductos")>
    <InlineData("OcMenu1")>
    <InlineData("MenuFactura")>
    Public Sub Cada_Boton_Abre_Su_Pantalla(pMenu As String)
        ' MenuFactura reuses the shared menu; the others are built by name from the assembly that
        ' holds SaguDt, which needs a parameterless constructor.
        Dim m = If(pMenu = "MenuFactura", Facturacion.Menu, CType(Activator.CreateInstance(GetType(SaguDt).Assembly.GetType("MenuFact." & pMenu)), Form))
        Dim Informe As New List(Of String)
        For Each b In Todos(m).OfType(Of Button)().Where(Function(x) Not x.Name.Contains("Salir") And Not x.Name.Contains("Exit") And x.Name <> "BtnMenuPrueba")
            Facturacion.Pulsar(m, b.Name)
            ' Each entry records the screens opened, errors and messages for that button; messages
            ' are then cleared so the next entry holds only its own.
            Informe.Add(b.Name & " -> " & String.Join(",", Facturacion.Abiertas) & " " & String.Join(" | ", Facturacion.Errores) & " " & String.Join(" | ", Dialogos.Mensajes))
            Dialogos.Mensajes.Clear()
        Next
        ' The shared menu stays open for later tests.
        If m IsNot Facturacion.Menu Then m.Close()
        ' Fails on any entry whose text shows an exception or a database error.
        Assert.DoesNotContain(Informe, Function(l) l.Contains("Exception") Or l.Contains("Unknown column") Or l.Contains("SQL syntax") Or l.Contains("doesn't exist"))
    End Sub

    <Fact>
    Public Sub Consulta_Clientes_Abre_Directorios_Y_Ventas_Desde_Sus_Listas()
        Dim m As New MBtnConsultaClt
        Dim Vistas As New List(Of String)
        ' Indexes 1 and 2 of each list open one screen each, four in all, in the order asserted
        ' below.
        For Each c In {m.CBoxDir, m.CBoxVta}
            For i = 1 To 2
                Facturacion.Hacer(m, Sub() c.SelectedIndex = i)
                Vistas.AddRange(Facturacion.Abiertas) : Assert.Empty(Facturacion.Errores)
            Next
        Next
        m.Close()
        Assert.Equal({"CC0106b", "CC0406a", "In3407a", "In3407b"}, Vistas.ToArray())
    End Sub

    <Fact>
    Public Sub Consulta_Clientes_Abre_Otra_Vez_La_Misma_Entrada_De_Sus_Listas()
        Dim m As New MBtnConsultaClt
        Dim Vistas As New List(Of String)
        For Each c In {m.CBoxDir, m.CBoxVta}
            For i = 1 To 2
                ' Index 1 is assigned twice in a row, and both assignments are expected to open
                ' the screen.
                Facturacion.Hacer(m, Sub() c.SelectedIndex = 1)
                Vistas.AddRange(Facturacion.Abiertas) : Assert.Empty(Facturacion.Errores)
            Next
        Next
        m.Close()
        Assert.Equal({"CC0106b", "CC0106b", "In3407a", "In3407a"}, Vistas.ToArray())
    End Sub

    <Fact>
    Public Sub Consulta_Productos_Abre_Sus_Analisis_Desde_El_Menu()
        Dim m As New MBtnConsultaPrd
        Dim Informe As New List(Of String)
        For Each i In {m.MenuIn2207b_m, m.MenuIn2707a_m, m.MenuIn2806b_m, m.MenuIn3406r_m}
            Facturacion.Hacer(m, Sub() i.PerformClick())
            Informe.Add(String.Join(",", Facturacion.Abiertas) & String.Join(" | ", Facturacion.Errores) & String.Join(" | ", Dialogos.Mensajes))
            Dialogos.Mensajes.Clear()
        Next
        m.Close() : m.Dispose()
        ' The screen names keep their own casing, such as IN2207b next to In2806b.
        Assert.Equal({"IN2207b", "IN2707a", "In2806b", "In3406r"}, Informe.ToArray())
    End Sub

    Private Function Todos(c As Control) As IEnumerable(Of Control)
        ' Depth first: each child is followed by all its descendants before the next child.
        Return c.Controls.Cast(Of Control).SelectMany(Function(x) {x}.Concat(Todos(x)))
    End Function
End Class
