Imports MenuFact

''' <summary>Productos -> 1 -> Producto Nuevo (IN2001 -> IN2001a): new products of a type that has none yet.</summary>
Public Class ProductoNuevoTests
    Implements IDisposable
    ''' <summary>
    ''' Type code 97 is owned by this class: the constructor creates it and Dispose removes it. Each
    ''' test therefore starts from a type with no products, which is why the first product saved
    ''' gets code 1.
    ''' </summary>
    Const Tip As Integer = 97

    Public Sub New()
        Facturacion.Entrar()
        ' Limpiar also runs before setup, so rows left by an interrupted earlier run cannot clash
        ' with the type insert or shift the product codes the tests expect.
        Limpiar()
        ' The product type, as a user lays it: Parametros -> Tipos de Producto (IN1001 -> IN1001a)
        Dim Vistas As New List(Of Form)
        ' The handlers are registered before the click on BtnIn1001 below, because that click is
        ' what opens the screens. IN1001 validates code 97 and is expected to lead on to IN1001a,
        ' where the name is inserted.
        Dialogos.AlAbrir(Of IN1001)(Sub(f)
                                        Vistas.Add(f) : f.TxtI10TIP.Text = Tip.ToString : f.BtnValidar.PerformClick() : f.Close()
                                    End Sub)
        Dialogos.AlAbrir(Of IN1001a)(Sub(f)
                                         Vistas.Add(f) : f.TxtI10NAM.Text = "TIPO PRUEBA" : f.BtnInsertar.PerformClick()
                                     End Sub)
        Dim m As New MBtnParametros
        Facturacion.Clic(m.BtnIn1001)
        ' The screens collected in Vistas are disposed only after the menu click has returned and
        ' both handlers have run.
        m.Close() : m.Dispose() : Vistas.ForEach(Sub(v) v.Dispose())
        ' The in-memory type table is reloaded after the insert so product screens see type 97.
        ' Dispose reloads it again after the delete.
        SaguFact.FacDTMem.CargarInv10Tip()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Limpiar()
        SaguFact.FacDTMem.CargarInv10Tip()
    End Sub

    Private Sub Limpiar()
        ' Deletes descriptions, then products, then the type itself, so children go before the
        ' parent, all keyed on the same type code.
        BaseDatos.Sql("DELETE FROM INV20TXT WHERE I20XTIP = @p0; DELETE FROM INV20PRD WHERE I20TIP = @p0; DELETE FROM INV10TIP WHERE I10TIP = @p0", Tip)
    End Sub

    <Fact>
    Public Sub Productos_Nuevos_En_La_Misma_Ventana_Toman_Codigos_Desde_Uno_Con_Su_Proveedor_Y_Sin_Nombre_No_Se_Graban()
        Dim Vistas As New List(Of Form)
        Dialogos.AlAbrir(Of IN2001)(Sub(f)
                                        Vistas.Add(f)
                                        ' Validating three times in one IN2001 window opens
                                        ' IN2001a three times. Each opening uses one of the three
                                        ' handlers registered in the loop below, in order.
                                        For i = 1 To 3
                                            f.TxtI20Tip.Text = Tip.ToString : f.BtnValidar.PerformClick()
                                        Next
                                        f.Close()
                                    End Sub)
        Dim Vacio As New List(Of String)
        For Each Nombre In {"PRIMERO", "SEGUNDO", ""}
            ' n keeps this iteration's name for the handler, which runs later during the menu
            ' click. The third name is empty, so that insert is expected to be refused with the
            ' message checked below, leaving only codes 1 and 2.
            Dim n = Nombre
            Dialogos.AlAbrir(Of IN2001a)(Sub(f)
                                             Vistas.Add(f)
                                             ' Read before anything is typed, so it records
                                             ' name/line/status exactly as the screen opened.
                                             Vacio.Add(f.TxtI20Nam.Text.Trim & "/" & f.TxtI20Lin.Text & "/" & f.TxtI20Sit.Text)
                                             f.TxtI20Nam.Text = n : f.TxtI20Prv.Text = "97" : f.TxtI20Lin.Text = "1"
                                             f.BtnInsertar.PerformClick()
                                             f.Close()
                                         End Sub)
        Next
        Dim m As New OcMenu1
        Facturacion.Clic(m.BtnProducto)
        m.Close() : m.Dispose()
        Vistas.ForEach(Sub(v) v.Dispose())
        ' Each row is joined as "code name supplier", and the rows are joined with " | " in code
        ' order.
        Assert.Equal("1 PRIMERO 97 | 2 SEGUNDO 97", String.Join(" | ", BaseDatos.Leer("SELECT I20COD, I20NAM, I20PRV FROM INV20PRD WHERE I20TIP = @p0 ORDER BY I20COD", Tip).Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r.ItemArray))))
        Assert.True(Dialogos.Dijo("Debe escribir la Descripcion o Nombre del Producto"), String.Join(" | ", Dialogos.Mensajes))
        ' Each new product opens blank (no name, line 0, active), not with the one saved before.
        Assert.Equal("/0/A /0/A /0/A", String.Join(" ", Vacio))
    End Sub
    <Fact>
    Public Sub Linea_De_Descripcion_De_Un_Producto_Se_Modifica()
        Dim Vistas As New List(Of Form)
        Dialogos.AlAbrir(Of IN2001)(Sub(f)
                                        Vistas.Add(f)
                                        f.TxtI20Tip.Text = Tip.ToString : f.BtnValidar.PerformClick()
                                        f.Close()
                                    End Sub)
        Dialogos.AlAbrir(Of IN2001a)(Sub(f)
                                         Vistas.Add(f)
                                         f.TxtI20Nam.Text = "PRIMERO" : f.TxtI20Prv.Text = "97" : f.TxtI20Lin.Text = "1" : f.TxtI20x01.Text = "ROJO"
                                         f.BtnInsertar.PerformClick()
                                         f.Close()
                                     End Sub)
        Dim m As New OcMenu1
        Facturacion.Clic(m.BtnProducto)
        m.Close() : m.Dispose()
        Vistas.ForEach(Sub(v) v.Dispose())
        ' The product inserted above is code 1 of type 97, because the type started empty. LeeReg
        ' loads its description record and ModificarReg writes the changed text back.
        Dim w As New ClInv20t With {.I20XCia = 1, .I20XTip = Tip, .I20XCod = 1}
        w.LeeReg()
        w.I20XNam = "AZUL"
        w.ModificarReg()
        Assert.False(w.IOerror, String.Join(" | ", Dialogos.Mensajes))
        ' Sequence 0 is the first description line, the one given "ROJO" on insert and now
        ' expected to read "AZUL".
        Assert.Equal("AZUL", BaseDatos.Valor("SELECT Trim(I20XNAM) FROM INV20TXT WHERE I20XTIP = @p0 AND I20XCOD = 1 AND I20XSEQ = 0", Tip))
    End Sub
End Class
