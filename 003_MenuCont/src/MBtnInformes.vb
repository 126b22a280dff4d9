' Runs a menu form that launches balance, voucher and report programs picked from three combo
' boxes. ContBtnInformes puts the user's name and level in the title, sets each combo to index 0,
' then shows the form modally. A selection stores the first four characters of the item text in
' wStr, and Distribuye maps that code to a handler. Each handler calls Llamada, creates one
' program object and calls its entry method, then calls Regreso. After each dispatch all three
' combos go back to index 0.
Imports HsUtil
Imports SaguComun
Public Class MBtnInformes
    Private StrTabla As String
    Private StrCampos As String
    Private StrFiltro As String
    Private StrOrden As String
    Private StrValores As String

    Dim PrgTitulo As String = Name & ": Menu Balances, Informes y Listados "
    Dim TxtError As String
    Dim HayError As Boolean
    Dim wStr As String

#Region "Areas Registros Consultados"

    Dim AreaRetorno As String
    Dim MatrizRetorno() As String

#End Region

#Region "Preparando Entorno"
    Public Function ContBtnInformes() As String
        Me.Text = Me.Text & " " & SaguComun.SegSagu.Wp03a.P03aNombre.Trim & ", Nivel: " & SaguComun.SegSagu.Wp03a.P03aNIV

        ' Setting the index raises SelectedIndexChanged when the index actually changes, so the
        ' entry at index 0 also passes through Distribuye; it launches nothing as long as its code
        ' matches no case.
        CBoxBalances.SelectedIndex = 0
        CBoxComprobantes.SelectedIndex = 0
        CBoxInformes.SelectedIndex = 0
        ' ShowDialog blocks until the form closes, normally through BtnSalir, and "Ok" is returned
        ' whatever happened in between.
        ShowDialog()

        Return "Ok"
    End Function

    ''' <summary>
    ''' Llamada and Regreso bracket every launch, hiding the menu while a chosen program's entry
    ''' method runs and showing it again afterwards.
    ''' </summary>
    Private Sub Llamada()
        Me.Visible = False
    End Sub
    Private Sub Regreso()
        Me.Visible = True
    End Sub
#End Region

#Region "Distribuyendo Opciones"
    Private Sub Distribuye()
        ' Codes are exactly four characters, so codes from groups 2 and 3 keep a trailing space:
        ' an item starting "2.3 " selects Ch1606. A code with no case runs nothing, but the combos
        ' are still reset below.
        Select Case wStr
            Case "1.1a" : Ch1111()
            Case "1.2a" : Ch1135()

            Case "2.1 " : Ch1206()
            Case "2.2 " : Ch1406()
            Case "2.3 " : Ch1606()
            Case "2.4 " : Ch1806()
            Case "2.5 " : Ch1210()
            Case "2.6 " : Ch1610()

            Case "3.1 " : Ch1307()
            Case "3.2 " : Ch1308()
            Case "3.3 " : Ch1309()
            Case "3.4 " : Ch1121a()
            Case "3.5 " : Ch1112()
            Case "3.6 " : Ch1113()
        End Select

        ' Changing an index here raises SelectedIndexChanged again and re-enters Distribuye with
        ' the index 0 entry's code.
        CBoxBalances.SelectedIndex = 0
        CBoxComprobantes.SelectedIndex = 0
        CBoxInformes.SelectedIndex = 0
    End Sub
#End Region

#Region "Metodos"

#Region "Balances"
    Private Sub Ch1111()
        Llamada()

        Dim OBJ_0a14a12 As New CH1111
        OBJ_0a14a12.PrgCh1111()

        Regreso()
    End Sub

    Private Sub Ch1113()
        Llamada()

        Dim OBJ_0a14a12 As New Ch1113
        OBJ_0a14a12.PrgCh1113()

        Regreso()
    End Sub

    Private Sub Ch1121a()
        Llamada()

        Dim OBJ_0a14a12 As New Ch1121a
        OBJ_0a14a12.ContCh1121a()

        Regreso()
    End Sub

#End Region

#Region "Comprobantes"
    Private Sub Ch1206()
        Llamada()

        Dim OBJ1206A As New CH1206a
        OBJ1206A.ConCH1206a()

        Regreso()
    End Sub
    Private Sub Ch1210()
        Llamada()

        Dim OBJ_12_10 As New Ch1210
        OBJ_12_10.PrgCh1210Sin(Nothing, Nothing)

        Regreso()
    End Sub
    Private Sub Ch1112()
        Llamada()

        Dim OBJ_0a14a12 As New Ch1112
        OBJ_0a14a12.PrgCh1112()

        Regreso()
    End Sub

    Private Sub Ch1406()
        Llamada()

        Dim OBJ14 As New clCon14
        ' Gives the voucher object the company value from the shared ConDTMem.wCon01c record
        ' before the program receives it.
        OBJ14.C14Cia = SaguComun.ConDTMem.wCon01c.C01Cia

        Dim OBJ_14a06a As New CH1406a
        OBJ_14a06a.ConCH1406a(OBJ14)

        Regreso()
    End Sub

    Private Sub Ch1606()
        Llamada()

        Dim OBJ_16a06a As New CH1606a
        Dim Opcion As Integer = 0

        ' Opcion starts at 0 and is passed together with two zero arguments.
        OBJ_16a06a.ConCH1606a(Opcion, 0, 0)

        Regreso()
    End Sub
    Private Sub Ch1610()
        Llamada()

        Dim OBJ_12_10 As New Ch1610
        OBJ_12_10.PrgCh1610Sin(0, 0, 0, Nothing, Nothing)

        Regreso()
    End Sub
    Private Sub Ch1806()
        Llamada()

        Dim OBJ_18a06a As New CH1806a
        Dim OPCION As Integer = 0
        Dim TipoAsto As Integer = 0

        OBJ_18a06a.ContCH1806a(0, 0)

        Regreso()
    End Sub

#End Region
#Region "Informes"

    Private Sub Ch1135()
        Llamada()

        Dim OBJ_11_35 As New Ch1135
        OBJ_11_35.BalanceCh1135()

        Regreso()
    End Sub

    Private Sub Ch1307()
        Llamada()

        Dim OBJ_11_35 As New CH1307a
        Dim NomDll As String = ""

        OBJ_11_35.ContCH1307a()

        Regreso()
    End Sub

    Private Sub Ch1308()
        Llamada()

        Dim OBJ_13_08 As New CH1308a
        Dim PICuenta As Integer = 0
        Dim PFCuenta As Integer = 0

        ' Passes zero for both account bounds, together with the exercise and period held in
        ' ConDTMem.wCon01c and the literal 1 between them.
        OBJ_13_08.ContCH1308a(PICuenta, PFCuenta, ConDTMem.wCon01c.C01Ejr, 1, ConDTMem.wCon01c.C01Pdo)

        Regreso()
    End Sub

    Private Sub Ch1309()
        Llamada()

        Dim OBJ_11_35 As New CH1309a
        Dim wAuxiliar As String = " "
        Dim PIAuxiliar As Integer = 0
        Dim PFAuxiliar As Integer = 0
        Dim PICcoCodigo As Integer = 0
        Dim PFCcoCodigo As Integer = 0

        ' Passes a single-space auxiliary value, zero bounds for the auxiliary and cost-centre
        ' ranges, and the exercise and period from ConDTMem.wCon01c.
        OBJ_11_35.ContCH1309a(wAuxiliar, PIAuxiliar, PFAuxiliar, PICcoCodigo, PFCcoCodigo, ConDTMem.wCon01c.C01Ejr, 1, ConDTMem.wCon01c.C01Pdo)

        Regreso()
    End Sub
#End Region

#End Region

#Region "Control de Eventos"

    Private Sub CBoxBalances_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBoxBalances.SelectedIndexChanged
        ' SelectedItem is an Object, so Substring is late-bound; an item text shorter than four
        ' characters raises ArgumentOutOfRangeException.
        wStr = CBoxBalances.SelectedItem.substring(0, 4)
        Distribuye()
    End Sub
    Private Sub CBoxInformes_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBoxInformes.SelectedIndexChanged
        wStr = CBoxInformes.SelectedItem.substring(0, 4)
        Distribuye()
    End Sub
    Private Sub CBoxComprobantes_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBoxComprobantes.SelectedIndexChanged
        wStr = CBoxComprobantes.SelectedItem.substring(0, 4)
        Distribuye()
    End Sub
    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        ' Closing the form ends the ShowDialog call in ContBtnInformes.
        Me.Close()
    End Sub

#End Region

End Class
