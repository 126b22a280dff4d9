Imports SaguComun
Imports HsUtil

Public Class MBtnParametros
    'Importante: Definicion de Tabla para Llamadas a Generar Nuevo en cada Programa
    'Declaracion de Variables
    Dim StrTabla As String
    Dim StrCampos As String
    Dim StrFiltro As String
    Dim StrOrden As String
    Dim StrValores As String

    'Definicion del Programa
    Dim Sistema As String = "CONT"
    Dim Programa As String = "MBtnParametros"
    Dim PrgTitulo As String = Programa & " - Menu Parametros "

    'Variables para el Retorno:
    Dim TxtError As String
    Dim HayError As Boolean
    Dim AreaRetorno As String
    '*** DdE: Definicion de Datos de Programas
    Dim MatrizRetorno() As String
    '*** Final de DdE:
    Dim SavCiaNro As String = "0"
    Dim SavCiaNam As String = ""
    Dim SavCiaCta As String = "0"

#Region "Inicio y Retorno"
    ''' <summary>
    ''' Returns "Ok" only after ShowDialog returns, that is, once the menu is closed. The title
    ''' suffix is added to the existing Text, so calling this twice on the same instance appends it
    ''' twice.
    ''' </summary>
    Public Function ContBtnParametros() As String
        Text = Text & " " & SegSagu.Wp03a.P03aNombre.Trim & ", Nivel: " & SegSagu.Wp03a.P03aNIV
        ' Reads the company number, trimmed name and account from ConDTMem.wCon01c when the menu
        ' opens, before any child program runs.
        SavCiaNro = ConDTMem.wCon01c.C01Cia
        SavCiaNam = ConDTMem.wCon01c.C01Nom.Trim
        SavCiaCta = ConDTMem.wCon01c.C01Cta
        ShowDialog()
        Return "Ok"
    End Function
    ''' <summary>
    ''' Llamada and Regreso wrap every child call as a pair; without Regreso the menu would stay
    ''' hidden and the wait cursor would remain.
    ''' </summary>
    Private Sub Llamada()
        Visible = False
        Cursor = Cursors.WaitCursor
    End Sub
    Private Sub Regreso()
        Visible = True
        Cursor = Cursors.Default
    End Sub
#End Region

#Region "Eventos o Pulsar Botones 1"
    Private Sub BtnCH0101_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnCH0101.Click
        Llamada()
        ' Each click builds a new instance, so no form state carries over between openings.
        Dim FrmCh0106a As New Ch0106a
        FrmCh0106a.PrgModCia()
        Regreso()
    End Sub

    Private Sub BtnCH0201_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnCH0201.Click
        Llamada()
        Dim FrmCh0201 As New CH0201
        FrmCh0201.MantCh0201()
        Regreso()
    End Sub
    Private Sub BtnCH0301_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnCH0301.Click
        Llamada()
        Dim FrmCh0301 As New Ch0301
        FrmCh0301.ContCH0301()
        Regreso()
    End Sub
    Private Sub BtnCH0501_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnCH0501.Click
        Llamada()
        Dim FrmCh0501 As New Ch0501n
        FrmCh0501.MantCh0501()
        Regreso()
    End Sub
    Private Sub BtnCH0601_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnCH0601.Click
        Llamada()
        Dim FrmCh0601 As New Ch0601
        FrmCh0601.ContCh0601(Nothing)
        Regreso()
    End Sub
    Private Sub BtnCH0701_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnCH0701.Click
        Llamada()
        Dim FrmCh0701 As New Ch0701c
        FrmCh0701.MantCh0701c("")
        Regreso()
    End Sub
    Private Sub BtnCH0801_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnCH0801.Click
        Llamada()
        Dim FrmCh0801 As New Ch0801m
        FrmCh0801.PrgCh0801()
        Regreso()
    End Sub
    Private Sub BtnSalir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnSalir.Click
        ' Closing ends the ShowDialog call in ContBtnParametros, which then returns.
        Close()
    End Sub
#End Region


End Class
