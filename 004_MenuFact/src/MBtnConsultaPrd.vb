' Implements a menu form that launches product, inventory and sales inquiry screens from buttons
' and menu items. Each Click handler calls one private routine, which hides this form, creates the
' target form, calls its entry method, and then calls MenuRegreso. MenuRegreso decides from the
' shared Conex.HayErrorSalir flag whether to close this menu or show it again. Several routines
' pass the current period from FacDTMem.ww02a.I02Age and FacDTMem.wwD01.D01Nro, and others pass
' zeros or single-space strings as starting arguments. Callers enter through MenuBtnConsultaPrd,
' which shows the form modally.
Imports LanmedexFact
Public Class MBtnConsultaPrd
    Private strTabla As String
    Private strCampos As String
    Private strFiltro As String
    Private strOrden As String
    Private strValores As String
    Private wStr As String
    Private PrgTitulo As String = Me.Name + ": Control de Inventario y Facturacion (Parametrizacion)"
    Private TxtError As String = ""
    Private HayError As Boolean
    Private In49 As Boolean

    Sub MenuBtnConsultaPrd()
        ' The caption is built from the form name and SegLanmedex.Wp03a.P03aNIV, so it reflects
        ' the security state at the moment the menu opens. ShowDialog blocks the caller until this
        ' form is closed by BtnSalir or by MenuRegreso.
        Me.Text = Me.Name & ", Operador: " & CStr(SegLanmedex.Wp03a.P03aNIV) & ",  Nivel: " & SegLanmedex.Wp03a.P03aNIV.ToString()
        ShowDialog()
    End Sub
    'S E C C I O N   P R I V A D A_______________________________________________________
    Private Sub MenuRegreso()
        If Conex.HayErrorSalir Then
            Me.Close()
        Else
            Me.Visible = True
        End If
    End Sub
    Private Sub MenuCc0106b()
        ' Hiding comes before the launch, so the menu is out of sight while the child screen runs
        ' and only comes back through MenuRegreso.
        Me.Visible = False
        Dim MenuCc0106 As New CC0106b
        ' A single space is passed rather than an empty string; the callee decides how it reads
        ' that value.
        MenuCc0106.FactCC0106b(" ")
        MenuRegreso()
    End Sub
    Private Sub MenuCc0406a()
        Me.Visible = False
        Dim MenuCc0406 As New CC0406a
        MenuCc0406.ConsultaClt04()
        MenuRegreso()
    End Sub
    Private Sub MenuIn2006()
        Dim MenuIn2006a As New IN2006a
        Dim wTip As Integer = 0
        Dim wSit As String = " "
        ' This routine creates the form before hiding the menu, unlike most others, but the order
        ' has no effect because nothing runs between those steps.
        Me.Visible = False
        ' Passes a zero type, a single-space situation string and a trailing zero as the starting
        ' selection.
        MenuIn2006a.FactIn2006a(wTip, wSit, 0)
        MenuRegreso()
    End Sub
    Private Sub MenuIN2106()
        Dim MenuIn2106a As New IN2106a
        Me.Visible = False
        MenuIn2106a.FactIn2106a()
        MenuRegreso()
    End Sub
    Private Sub MenuIn2206()
        Dim PrgIn2206a As New IN2206a
        Dim wFab As String = " "
        Dim wLpr As Integer = 0
        Me.Visible = False
        ' Only D01Nro is taken from shared memory here. The other arguments are a blank string,
        ' zero and an empty string, so the callee opens with no fabricante or list filter applied.
        PrgIn2206a.FactIN2206a(FacDTMem.wwD01.D01Nro, wFab, wLpr, "")
        MenuRegreso()
    End Sub
    Private Sub MenuIn2207a()
        Dim PrgIn2207a As New In2207a
        Me.Visible = False
        PrgIn2207a.PrgIn2207a()
        MenuRegreso()
    End Sub
    Private Sub MenuIn2207b()
        Dim PrgIn2207b As New IN2207b
        Me.Visible = False
        PrgIn2207b.PrgIn2207b()
        MenuRegreso()
    End Sub
    Private Sub MenuIn2208a()
        Dim PrgIn2208a As New IN2208a
        Me.Visible = False
        PrgIn2208a.FactIN2208a()
        MenuRegreso()
    End Sub
    Private Sub MenuIn2208b()
        Dim PrgIn2208b As New IN2208b
        Me.Visible = False
        PrgIn2208b.FactIN2208b()
        MenuRegreso()
    End Sub
    Private Sub MenuIN2707()
        Dim PrgIn2707 As New IN2707a
        Me.Visible = False
        PrgIn2707.AnalisisDeVentas2707a()
        MenuRegreso()
    End Sub
    Private Sub MenuIN2806b()
        Dim PrgIn2806b As New In2806b
        Me.Visible = False
        PrgIn2806b.FactIn2806b()
        MenuRegreso()
    End Sub
    Private Sub MenuIN2807a()
        Dim PrgIn2807a As New In2807a
        Me.Visible = False
        ' The period pair is read from FacDTMem at click time, so it reflects whatever another
        ' screen last stored there. The same order, I02Age first and then D01Nro, is used in
        ' MenuIn3206, MenuIn3406b and MenuIn3406c.
        PrgIn2807a.FactIn2807a(FacDTMem.ww02a.I02Age, FacDTMem.wwD01.D01Nro)
        MenuRegreso()
    End Sub
    Private Sub MenuIN2809a()
        Dim PrgIn2809a As New IN2809a
        Me.Visible = False
        PrgIn2809a.FactIN2809a()
        MenuRegreso()
    End Sub
    Private Sub MenuIN2809b()
        Dim PrgIn2809b As New IN2809b
        Me.Visible = False
        PrgIn2809b.FactIN2809b()
        MenuRegreso()
    End Sub
    Private Sub MenuIN2901()
        Dim PrgIn2901 As New In2901
        Me.Visible = False
        PrgIn2901.FactIN2901()
        MenuRegreso()
    End Sub
    Private Sub MenuIn3106()
        Dim PrgIn3106 As New In3106a
        Me.Visible = False
        PrgIn3106.Prg_In3106a()
        MenuRegreso()
    End Sub
    Private Sub MenuIn3206()
        ' The year (ejercicio) and month are copied into locals before the call. Company,
        ' warehouse and item start at zero or a blank string, and the final argument is zero.
        Dim vdNroEjer As Integer = FacDTMem.ww02a.I02Age
        Dim vdNroMes As Integer = FacDTMem.wwD01.D01Nro
        Dim vdNroCia As Integer = 0
        Dim vdAlmCod As Integer = 0
        Dim vdNroItm As String = " "
        ' The object is an In3206c2 even though the variable name says In3206a. Its entry point is
        ' PrgIn3206a_Prd.
        Dim PrgIn3206a As New In3206c2
        Me.Visible = False
        PrgIn3206a.PrgIn3206a_Prd(vdNroEjer, vdNroMes, vdNroCia, vdAlmCod, vdNroItm, 0)
        MenuRegreso()
    End Sub
    Private Sub MenuIn3306()
        Dim PrgInCs1 As New In3306
        Me.Visible = False
        PrgInCs1.Prg_In3306()
        MenuRegreso()
    End Sub
    Private Sub MenuIn3306a()
        Dim PrgInCs2 As New In3306a
        Me.Visible = False
        PrgInCs2.Prg_In3306a()
        MenuRegreso()
    End Sub
    Private Sub MenuIn3406b()
        Dim PrgIn3406b As New In3406b
        Me.Visible = False
        ' After the period, the two zeros and two single-space strings leave the remaining
        ' selection open for the callee.
        PrgIn3406b.PrgIn3406b(FacDTMem.ww02a.I02Age, FacDTMem.wwD01.D01Nro, 0, 0, " ", " ")
        MenuRegreso()
    End Sub
    Private Sub MenuIn3406c()
        Dim PrgIn3406c As New In3406c
        Me.Visible = False
        PrgIn3406c.PrgIn3406c(FacDTMem.ww02a.I02Age, FacDTMem.wwD01.D01Nro, " ", " ")
        MenuRegreso()
    End Sub
    Private Sub MenuIN3406r()
        Dim Menu3406r As New In3406r
        Me.Visible = False
        Menu3406r.FactIn3406r()
        MenuRegreso()
    End Sub
    Private Sub MenuIN3406m()
        Dim Menu3406m As New In3406m
        Me.Visible = False
        Menu3406m.FactIn3406m()
        MenuRegreso()
    End Sub
    Private Sub MenuVe0106a()
        Dim Menu_VE0106a As New VE0106a
        Me.Visible = False
        ' Zero is the only argument passed to FactVE0106a.
        Menu_VE0106a.FactVE0106a(0)
        MenuRegreso()
    End Sub
    ''' <summary>
    ''' The menu-item handlers below only forward to the private routines. MenuIn2206 can be reached
    ''' from both MenuIn2206a_m and BtnIn2206a, so any change to it affects both entry points.
    ''' </summary>
    Private Sub MenuIn2206a_m_Click(sender As Object, e As EventArgs) Handles MenuIn2206a_m.Click
        MenuIn2206()
    End Sub

    Private Sub MenuIn2207a_m_Click(sender As Object, e As EventArgs) Handles MenuIn2207a_m.Click
        MenuIn2207a()
    End Sub
    Private Sub MenuIn2207b_m_Click(sender As Object, e As EventArgs) Handles MenuIn2207b_m.Click
        MenuIn2207b()
    End Sub
    Private Sub MenuIn2707a_m_Click(sender As Object, e As EventArgs) Handles MenuIn2707a_m.Click
        MenuIN2707()
    End Sub
    Private Sub MenuIn2208a_m_Click(sender As Object, e As EventArgs) Handles MenuIn2208a_m.Click
        MenuIn2208a()
    End Sub

    Private Sub MenuIn2806b_m_Click(sender As Object, e As EventArgs) Handles MenuIn2806b_m.Click
        MenuIN2806b()
    End Sub
    Private Sub MenuIn2807a_m_Click(sender As Object, e As EventArgs) Handles MenuIn2807a_m.Click
        MenuIN2807a()
    End Sub
    Private Sub MenuIn2809a_m_Click(sender As Object, e As EventArgs) Handles MenuIn2809a_m.Click
        MenuIN2809a()
    End Sub
    Private Sub MenuIn2809b_m_Click(sender As Object, e As EventArgs) Handles MenuIn2809b_m.Click
        MenuIN2809b()
    End Sub
    Private Sub MenuIn2901_m_Click(sender As Object, e As EventArgs) Handles MenuIn2901_m.Click
        MenuIN2901()
    End Sub
    Private Sub MenuIn3106a_m_Click(sender As Object, e As EventArgs) Handles MenuIn3106a_m.Click
        MenuIn3106()
    End Sub
    Private Sub MenuIn3206c2_m_Click(sender As Object, e As EventArgs) Handles MenuIn3206c2_m.Click
        MenuIn3206()
    End Sub
    Private Sub MenuIn3306_m_Click(sender As Object, e As EventArgs) Handles MenuIn3306_m.Click
        MenuIn3306()
    End Sub
    Private Sub MenuIn3306a_m_Click(sender As Object, e As EventArgs) Handles MenuIn3306a_m.Click
        MenuIn3306a()
    End Sub
    Private Sub MenuIn3406b_m_Click(sender As Object, e As EventArgs) Handles MenuIn3406b_m.Click
        MenuIn3406b()
    End Sub
    Private Sub MenuIn3406c_m_Click(sender As Object, e As EventArgs) Handles MenuIn3406c_m.Click
        MenuIn3406c()
    End Sub
    Private Sub MenuIn3406m_m_Click(sender As Object, e As EventArgs) Handles MenuIn3406m_m.Click
        MenuIN3406m()
    End Sub
    Private Sub MenuIn3406r_m_Click(sender As Object, e As EventArgs) Handles MenuIn3406r_m.Click
        MenuIN3406r()
    End Sub
    ''' <summary>
    ''' The toolbar button handlers below follow the same forwarding pattern as the menu items
    ''' above.
    ''' </summary>
    Private Sub BtnCc0106b_Click(sender As Object, e As EventArgs) Handles BtnCc0106b.Click
        MenuCc0106b()
    End Sub
    Private Sub BtnCc0406a_Click(sender As Object, e As EventArgs) Handles BtnCc0406a.Click
        MenuCc0406a()
    End Sub
    Private Sub BtnIn2006a_Click(sender As Object, e As EventArgs) Handles BtnIn2006a.Click
        MenuIn2006()
    End Sub
    Private Sub BtnIn2106a_Click(sender As Object, e As EventArgs) Handles BtnIn2106a.Click
        MenuIN2106()
    End Sub
    Private Sub BtnIn2206a_Click(sender As Object, e As EventArgs) Handles BtnIn2206a.Click
        MenuIn2206()
    End Sub
    Private Sub BtnVe0106a_Click(sender As Object, e As EventArgs) Handles BtnVe0106a.Click
        MenuVe0106a()
    End Sub
    Private Sub BtnParametros_Click(sender As Object, e As EventArgs) Handles BtnParametros.Click
        ' Opens the sibling parameters menu with the same hide-then-return sequence. If
        ' Conex.HayErrorSalir is set when it returns, this menu closes as well.
        Dim MenuPar As New MBtnConsultaPar
        Me.Visible = False
        MenuPar.MenuBtnConsultaPar()
        MenuRegreso()
    End Sub
    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        ' Closing ends the modal ShowDialog started in MenuBtnConsultaPrd and returns control to
        ' whoever opened this menu.
        Me.Close()
    End Sub
End Class
