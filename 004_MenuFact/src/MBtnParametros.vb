' Parameter menu for the inventory and billing system, shown as a modal dialog by MenuBtnPar. Each
' button handler follows the same path: it creates the matching maintenance object, hides this
' menu, runs that object's routine, and calls MenuRegreso when the routine returns to show the
' menu again. Some routines receive the current company code and name, read from the shared
' FacDTMem.ww01a record.
Imports System.Data.SqlClient
Imports SaguFact

Public Class MBtnParametros
    Dim strTabla As String                                          'Para guardar las Rutinas Utilizadas
    Dim strCampos As String                                         'Campos Del Archivo de trabajo 
    Dim strFiltro As String                                         'Filtros del Archivo
    Dim strOrden As String                                          'Orden del archivo de trabajo
    Dim strValores As String                                        'Valores de los Campos
    Dim PrgTitulo As String = Me.Name & ": Control de Inventario y Facturacion (Parametrizacion)"
    Dim TxtError As String = ""                                     'Para Guardar los Mensajes de Error de esta Clase
    Dim HayError As Boolean                                         'Si encontró Error
    Dim In49 As Boolean
    '   ===========================================================================================================
    '   Menu de Parametros Para el Sistema
    '   ===========================================================================================================
    Public Function MenuBtnPar() As String
        '  --- Quien entra !!!(para ver los puntos de Acceso2)
        Me.Text = Me.Name & ", Operador: " & SegSagu.Wp03a.P03aNIV &
           ",  Nivel: " & SegSagu.Wp03a.P03aNIV.ToString
        '   -------------------------------------- Apertura del menu Principal
        Me.ShowDialog()
        ' ShowDialog blocks until the menu is closed, so "Ok" is returned only then, and it is
        ' returned whatever the operator did.
        Return "Ok"
    End Function
    '   ===========================================================================================================
    '   Menu de Sub - Menu 
    '   ===========================================================================================================
    Private Sub BtnDi0101_Click(sender As Object, e As EventArgs) Handles BtnDi0101.Click
        Dim PrgDi0101 = New Di0101
        ' Hiding the menu before the routine starts leaves only the routine's window on screen;
        ' MenuRegreso undoes this afterwards.
        Me.Visible = False
        PrgDi0101.MantDiv01()
        MenuRegreso()
    End Sub
    Private Sub BtnDi0201_Click(sender As Object, e As EventArgs) Handles BtnDi0201.Click
        Dim PrgDi0101 As New DI0201
        Me.Visible = False
        ' The company code and name come from the shared FacDTMem.ww01a record, so that record
        ' must be filled before this button is used.
        PrgDi0101.MantenimientoDIV02(FacDTMem.ww01a.I01Cia, FacDTMem.ww01a.I01Nom)
        MenuRegreso()
    End Sub
    Private Sub BtnIn0101_Click(sender As Object, e As EventArgs) Handles BtnIn0101.Click
        Dim Item As New IN0101
        Me.Visible = False
        Item.MantenimientoINV01(FacDTMem.ww01a.I01Cia, FacDTMem.ww01a.I01Nom)
        MenuRegreso()
    End Sub
    Private Sub BtnIn0201_Click(sender As Object, e As EventArgs) Handles BtnIn0201.Click
        Dim Item As New IN0206a
        Me.Visible = False
        ' Unlike the other routines, this one is started with Nothing as its argument rather than
        ' company data.
        Item.PrgIn0206a(Nothing)
        MenuRegreso()
    End Sub
    Private Sub BtnIn0501_Click(sender As Object, e As EventArgs) Handles BtnIn0501.Click
        Dim Item As New IN0501
        Me.Visible = False
        Item.FactIn0501()
        MenuRegreso()
    End Sub
    Private Sub BtnIn1001_Click(sender As Object, e As EventArgs) Handles BtnIn1001.Click
        Dim Item As New IN1001
        Me.Visible = False
        Item.MantInv10Tip()
        MenuRegreso()
    End Sub
    Private Sub BtnIn1101_Click(sender As Object, e As EventArgs) Handles BtnIn1101.Click
        Dim Item As New IN1101
        Me.Visible = False
        Item.MantInv11()
        MenuRegreso()
    End Sub
    Private Sub BtnOc1101_Click(sender As Object, e As EventArgs) Handles BtnOc1101.Click
        Dim Item As New Oc1101
        Dim Kard As Integer = 0
        Dim Crono As String = " "
        Me.Visible = False
        Item.MantOrc11()
        MenuRegreso()
    End Sub
    ''' <summary>
    ''' Brings the menu back after any routine returns: it is shown again, re-centred on the screen
    ''' and set TopMost so that it stays above the other windows.
    ''' </summary>
    Private Sub MenuRegreso()
        Me.Visible = True
        Me.CenterToScreen()
        Me.TopMost = True
    End Sub
End Class
