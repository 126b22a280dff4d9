''' <summary>
''' Shows a menu form of query buttons for the active company. ContBtnBuscar first adds the active
''' company's name and level to the title and copies the company number, name and account from
''' shared memory. It then opens the form modally. Each button hides the menu, creates a query form
''' and calls that form's entry method. When the call returns, the button shows the menu again.
''' </summary>
Public Class MBtnBuscar
    Dim StrTabla, StrCampos, StrFiltro, StrOrden, StrValores As String
    Dim Sistema As String = "CONT"
    Dim Programa As String = "MBtnBuscar"
    Dim PrgTitulo As String = Programa + " - Menu Parametros "
    Dim TxtError As String
    Dim HayError As Boolean
    Dim AreaRetorno As String
    Dim MatrizRetorno() As String
    Dim SavCiaNro As String = "0"
    Dim SavCiaNam As String = ""
    Dim SavCiaCta As String = "0"
    Dim SavEjr As Integer = 0

    Public Function ContBtnBuscar() As String

        'Coloca el nombre de la Empresa Activa
        Me.Text = Me.Text + " " + SaguComun.SegSagu.Wp03a.P03aNombre.Trim + ", Nivel: " & SaguComun.SegSagu.Wp03a.P03aNIV
        ' The company values are stored as strings through CStr, so the numeric fields C01Cia and
        ' C01Cta keep their text form.
        SavCiaNro = CStr(SaguComun.ConDTMem.wCon01c.C01Cia)
        SavCiaNam = SaguComun.ConDTMem.wCon01c.C01Nom.Trim
        SavCiaCta = CStr(SaguComun.ConDTMem.wCon01c.C01Cta)

        ' ShowDialog blocks until the form closes, so "Ok" is returned however the form was
        ' closed.
        ShowDialog()
        Return "Ok"
    End Function

    ''' <summary>
    ''' Hides the menu while a called query runs. Each button pairs this with Regreso after the call
    ''' returns, so the menu reappears.
    ''' </summary>
    Private Sub Llamada()
        Me.Visible = False
    End Sub

    Private Sub Regreso()
        Me.Visible = True
    End Sub

    Private Sub BtnCH0106_Click(sender As Object, e As EventArgs) Handles BtnCH0106.Click
        'Consulta de Compañias
        Call Llamada()
        Dim FMto As New Ch0106a
        FMto.PrgCh0106a(Nothing)
        Call Regreso()
    End Sub
    Private Sub BtnCH0206_Click(sender As Object, e As EventArgs) Handles BtnCH0206.Click
        'Consulta de Fechas de Fin de Periodo
        Call Llamada()
        Dim FMto As New CH0206a
        ' SavEjr is passed as the exercise argument; nothing in this class changes it from its
        ' initial 0.
        FMto.ContCh0206a(SavEjr)
        Call Regreso()
    End Sub
    Private Sub BtnCH0306_Click(sender As Object, e As EventArgs) Handles BtnCH0306.Click
        'Consulta de Codigo Contable
        Call Llamada()
        Dim FMto As New Ch0306a
        Dim Prog As String = "A"
        Dim strEmpty As String = " "
        ' The code argument is a single space rather than an empty string, with mode "A".
        FMto.ConCH0306a(strEmpty, Prog, Nothing)
        Call Regreso()
    End Sub
    Private Sub BtnCH0506_Click(sender As Object, e As EventArgs) Handles BtnCH0506.Click
        'Consulta de Centro de costo
        Call Llamada()
        Me.Visible = False
        Dim FMto As New CH0506a
        FMto.ContCh0506a(Nothing, Nothing)
        Call Regreso()
    End Sub
    Private Sub BtnCH0606_Click(sender As Object, e As EventArgs) Handles BtnCH0606.Click
        'Consulta de Auxiliares
        Call Llamada()
        Dim FMto As New CH0606a
        FMto.ContCh0606a()
        Call Regreso()
    End Sub
    Private Sub BtnCH0706_Click(sender As Object, e As EventArgs) Handles BtnCH0706.Click
        'Consulta de Memos
        Call Llamada()
        Dim FMto As New CH0706a
        FMto.ConCh0706a(" ")
        Call Regreso()
    End Sub
    Private Sub BtnCH0806_Click(sender As Object, e As EventArgs) Handles BtnCH0806.Click
        Call Llamada()
        Dim FMto As New CH0806a
        FMto.ConCh0806a(0, Nothing)
        Call Regreso()
    End Sub
    ''' <summary>
    ''' Closing the form ends the ShowDialog call in ContBtnBuscar.
    ''' </summary>
    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

    Private Sub MBtnBuscar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub
End Class
