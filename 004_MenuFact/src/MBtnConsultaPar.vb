' Serves as a modal menu from which the parameter lookup screens are opened. Each button handler
' hides this form, creates the matching screen object, calls its entry method and then calls
' MenuRegreso to bring the menu back. The menu therefore reappears only after that entry method
' returns. MenuBtnConsultaPar is the entry point that sets the form's caption and opens it as a
' dialog.
Imports LanmedexFact

Public Class MBtnConsultaPar
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub


    Private strTabla As String
    Private strCampos As String
    Private strFiltro As String
    Private strOrden As String
    Private strValores As String


    Private PrgTitulo As String = Me.Name + ":  Control de Inventario y Facturacion (Parametrizacion)"

    Private TxtError As String = ""
    Private HayError As Boolean
    Private In49 As Boolean
    ''' <summary>
    ''' Blocks in ShowDialog until the menu is closed, then returns "Ok" no matter how it was
    ''' closed.
    ''' </summary>
    Public Function MenuBtnConsultaPar() As String
        Me.Text = Me.Name & ", Operador: " & SegLanmedex.Wp03a.P03aNIV & ",  Nivel: " & SegLanmedex.Wp03a.P03aNIV.ToString()
        Me.ShowDialog()
        Return "Ok"
    End Function

    ''' <summary>
    ''' Shows the hidden menu again, recentres it and keeps it above other windows; each handler
    ''' calls it once the launched screen's method has returned.
    ''' </summary>
    Private Sub MenuRegreso()

        Me.Visible = True
        CenterToScreen()
        TopMost = True
    End Sub

    'Compañias-------------------------------------------------------------
    Private Sub BtnIn0106_Click(sender As Object, e As EventArgs) Handles BtnIn0106.Click
        ' Hiding the menu first leaves only the launched screen on view while it runs.
        Me.Visible = False
        Dim PrgCias As New IN0106a
        PrgCias.ConsultaINV01CIA()
        MenuRegreso()
    End Sub

    'Agencias o Sucursales------------------------------------------------------
    Private Sub BtnIn0206_Click(sender As Object, e As EventArgs) Handles BtnIn0206.Click
        Me.Visible = False
        Dim PrgCtrl0206 As New IN0206a
        PrgCtrl0206.PrgIn0206a(Nothing)
        MenuRegreso()

    End Sub

    'DI_01 Divisiones Globales (Grupos)
    Private Sub BtnDi0106_Click(sender As Object, e As EventArgs) Handles BtnDi0106.Click
        Me.Visible = False
        Dim PrgDi0106a As New DI0106a
        PrgDi0106a.ConsultaDIV01()
        MenuRegreso()
    End Sub

    'DI_02 Divisiones x Cia.
    Private Sub BtnDi0206_Click(sender As Object, e As EventArgs) Handles BtnDi0206.Click
        Me.Visible = False
        'Divisiones
        Dim PrgDi0206 As New DI0206a
        PrgDi0206.ConsultaDIV02()
        MenuRegreso()
    End Sub

    Private Sub BtnIn1006_Click(sender As Object, e As EventArgs) Handles BtnIn1006.Click
        Dim PrgIn1006 As New IN1006a
        Me.Visible = False
        PrgIn1006.ConsultaInv10()
        MenuRegreso()
    End Sub

    Private Sub BtnIn1008_Click(sender As Object, e As EventArgs) Handles BtnIn1008.Click
        Dim PrgIn1008 As New IN1008a
        Me.Visible = False
        PrgIn1008.PrgIn1008a()
        MenuRegreso()
    End Sub

    Private Sub BtnIn1106_Click(sender As Object, e As EventArgs) Handles BtnIn1106.Click
        Dim PrgIn1106 As New IN1106a
        ' Linea starts at 0 and is the value handed to PrgIn1106a.
        Dim Linea As Int32 = 0
        Me.Visible = False
        PrgIn1106.PrgIn1106a(Linea)
        MenuRegreso()
    End Sub

    Private Sub BtnNu5406_Click(sender As Object, e As EventArgs) Handles BtnNu5406.Click
        ' The state code is held as text and converted with CInt, so "0" becomes 0 before
        ' ConsultaEdoPob receives it.
        Dim strEdo As String = "0"
        Dim PrgNu5406 As New NU5406a
        Me.Visible = False
        PrgNu5406.ConsultaEdoPob(CInt(strEdo))
        MenuRegreso()
    End Sub

End Class
