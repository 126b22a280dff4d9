Imports System.Reflection
Imports MenuFact

''' <summary>
''' The billing session as MenuFactura's start leaves it past its licence check (FAC signed in through
''' tests/Comun/Sesion, FacDTMem loaded, company, branch and division 1 of the seed taken by the
''' menu's own Enter), and a walker that presses every button of a menu and closes each screen it
''' opens, noting the screens and the errors.
''' </summary>
Friend Module Facturacion
    Public Menu As MenuFactura
    Public Abiertas As New List(Of String)
    Public Errores As New List(Of String)
    Private Menus As New HashSet(Of Form)
    Private WithEvents Cierre As Timer

    ''' <summary>Once per run: the session, then the menu's tables and its company, branch and division.</summary>
    Public Sub Entrar()
        Dialogos.Iniciar()
        If Menu IsNot Nothing Then Return
        Sesion_Fac()
        Menu = New MenuFactura
        ' The menu's Load is the start itself (sign-in and licence check, which refuses): the menu is
        ' shown without it and validates company, branch and division as after the check.
        RemoveHandler Menu.Load, CType([Delegate].CreateDelegate(GetType(EventHandler), Menu, "MenuFactura_Load"), EventHandler)
        Menus.Add(Menu)
        Menu.Show()
        Menu.TxtCIANro.Text = "1" : Menu.TxtAGENro.Text = "1" : Menu.TxtDIVNro.Text = "1"
        Menu.BntEnter.PerformClick()
    End Sub

    ''' <summary>The signed-in session and the in-memory tables that MenuFactura's start loads after the check.</summary>
    Public Sub Sesion_Fac()
        SaguFact.SegSagu = Sesion.Entrar("FAC")
        SaguFact.Conex = MenuSegu.LanmedexComun.Conex
        SaguFact.FacDTMem = New SaguDt(SaguFact.Conex, SaguFact.SegSagu)
        SaguFact.FacDTMem.Carga_Basica()
    End Sub

    ''' <summary>Adds (pAlta) or removes agency pAge of company 1 and rereads the session's agency list, keeping agency 1.</summary>
    Public Sub Agencia(pAge As Integer, pAlta As Boolean)
        BaseDatos.Sql("DELETE FROM INV02AGE WHERE I02CIA = 1 AND I02AGE = @p0", pAge)
        If pAlta Then BaseDatos.Sql("INSERT INTO INV02AGE (I02CIA, I02AGE, I02NAM, I02SIT) VALUES (1, @p0, 'AGENCIA PRUEBA', 'A')", pAge)
        SaguFact.FacDTMem.ww02a.Lee_Basico()
        SaguFact.FacDTMem.ww02a.Ubicar_En_Dt(1, 1)
    End Sub

    ''' <summary>Presses pBoton of pMenu as a click does (the menu need not be on screen).</summary>
    Public Sub Pulsar(pMenu As Form, pBoton As String)
        Dim b = pMenu.Controls.Find(pBoton, True)(0)
        Hacer(pMenu, Sub() GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(b, {EventArgs.Empty}))
    End Sub

    ''' <summary>Closes a screen a test drove; Liberar disposes it once its dialog has returned.</summary>
    Public Sub Cerrar(f As Form)
        f.Close() : Cerradas.Add(f)
    End Sub
    Private Cerradas As New List(Of Form)

    Public Sub Liberar()
        Cerradas.ForEach(Sub(f) f.Dispose()) : Cerradas.Clear()
    End Sub

    ''' <summary>Clicks pBoton with no screen closer, for a test that drives the screen it opens.</summary>
    Public Sub Clic(pBoton As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(pBoton, {EventArgs.Empty})
    End Sub

    ''' <summary>A click on a cell of pDg, as a user's click does: the grid raises CellClick to the screen's handler.</summary>
    Public Sub Celda(pDg As DataGridView, pCol As Integer, pFila As Integer)
        GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(pDg, {New DataGridViewCellEventArgs(pCol, pFila)})
    End Sub

    ''' <summary>Runs pAccion on pMenu, closing every screen it opens.</summary>
    Public Sub Hacer(pMenu As Form, pAccion As Action)
        Menus.Add(pMenu)
        Abiertas.Clear() : Errores.Clear()
        If Cierre Is Nothing Then
            Cierre = New Timer With {.Interval = 150}
            AddHandler Application.ThreadException, Sub(s, e) Errores.Add(e.Exception.ToString())
        End If
        Cierre.Start()
        Try
            pAccion()
        Catch ex As TargetInvocationException
            Errores.Add(ex.InnerException.ToString())
        Catch ex As Exception
            Errores.Add(ex.ToString())
        End Try
        Cierre.Stop()
    End Sub

    Private Sub Cierre_Tick(sender As Object, e As EventArgs) Handles Cierre.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not f.Visible OrElse Menus.Contains(f) OrElse f.GetType().Name = "MessageBoxForm" Then Continue For
            Abiertas.Add(f.GetType().Name)
            f.Close()
            ' Disposed once its dialog has returned.
            f.BeginInvoke(Sub() f.Dispose())
        Next
    End Sub

    ''' <summary>
    ''' Documentos de Venta del Dia -> Doc. -> Aprobar e Imprimir -> Aprobar -> Imprimir, from the menu, for
    ''' customer pClt's document: the situation the approval shows, the printed text and its number of rows.
    ''' </summary>
    Public Function Aprobar_E_Imprimir(pClt As Integer) As String()
        Dim m = Menu, Vistas As New List(Of Form), Situacion As String = "", Reporte As String = "", Filas As Integer = 0
        Dialogos.AlAbrir(Of In4306a)(Sub(f)
                                         Vistas.Add(f)
                                         Dim r = f.DGInv43.Rows.Cast(Of DataGridViewRow).First(Function(x) CInt(x.Cells("I43Clt").Value) = pClt)
                                         f.DGInv43.CurrentCell = r.Cells("BtnDoc")
                                         Facturacion.Celda(f.DGInv43, f.DGInv43.Columns("BtnDoc").Index, r.Index)
                                         f.Close()
                                     End Sub)
        Dialogos.AlAbrir(Of IN4305a)(Sub(f)
                                         Vistas.Add(f)
                                         f.BtnAprobar.PerformClick()
                                         f.Close()
                                     End Sub)
        Dialogos.AlAbrir(Of IN4302)(Sub(f)
                                        Vistas.Add(f)
                                        Situacion = f.LblMsg.Text
                                        f.BtnAprobar.PerformClick()
                                        f.Close()
                                    End Sub)
        Dialogos.AlAbrir(Of IN4321G)(Sub(f)
                                         Vistas.Add(f)
                                         f.BtnPrint.PerformClick()
                                         f.Close()
                                     End Sub)
        Dialogos.AlAbrir(Of HsUtil.OpcionesImpresion)(Sub(f) CType(f.Controls.Find("BtnAceptar", True)(0), Button).PerformClick())
        Dialogos.AlAbrir(Of HsUtil.ImpresionPantalla)(Sub(f)
                                                          Reporte = f.CRViewer.Textos.Text
                                                          Filas = f.CRViewer.Filas.RowCount
                                                          f.Close()
                                                      End Sub)
        m.TxtDocNro.Text = ""
        m.BtnIn4306a.PerformClick()
        Vistas.ForEach(Sub(v) v.Dispose())
        Return {Situacion, Reporte, Filas.ToString}
    End Function
End Module
